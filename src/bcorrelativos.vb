''' <summary>
''' Builds a Windows Forms screen at load time that lists the `cat-002` rows whose uso is 'x' and
''' lets the user edit only the suc1 to suc5 number columns. Each edit is recorded in the cambios
''' set as an "id|column" key and painted yellow. Saving walks the grid, sends one UPDATE per row
''' that has any recorded key, then reloads. CargarDatos clears cambios, so keys only live from one
''' load to the next. ConstruirInterfaz must run before CargarDatos, because loading binds to the
''' grid it creates.
''' </summary>
Public Class bcorrelativos

    ''' <summary>
    ''' Database helper used both to read the table and to run each UPDATE; CargarDatos treats a
    ''' Nothing result from consultar as a failed load.
    ''' </summary>
    Private data As New conexion
    Private dt As DataTable
    ''' <summary>
    ''' Pending edits as "id|columnName" keys, e.g. "7|suc3". Because it is a HashSet, editing the
    ''' same cell twice records it once.
    ''' </summary>
    Private cambios As New HashSet(Of String)

    ''' <summary>
    ''' Because this is a WithEvents field, the Handles dgv.* handlers follow the new grid that
    ''' ConstruirInterfaz assigns here.
    ''' </summary>
    Private WithEvents dgv As New DataGridView
    Private WithEvents btnGuardar As New Button
    Private lblTitulo As New Label
    Private lblInfo As New Label
    Private panelTop As New Panel
    Private panelBottom As New Panel

    Private Const NOMBRE_TABLA As String = "`cat-002`"

    Private Sub bcorrelativos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Correlativos por sucursal"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.BackColor = Color.FromArgb(245, 247, 250)

        ConstruirInterfaz()
        CargarDatos()
    End Sub

    Private Sub ConstruirInterfaz()
        ' Clearing the form's controls first means a second call does not stack duplicate panels
        ' and grids.
        Me.Controls.Clear()

        panelTop = New Panel
        panelTop.Dock = DockStyle.Top
        panelTop.Height = 85
        panelTop.BackColor = Color.White
        panelTop.Padding = New Padding(15, 10, 15, 10)

        lblTitulo = New Label
        lblTitulo.AutoSize = True
        lblTitulo.Text = "Configuración de correlativos"
        lblTitulo.Font = New Font("Segoe UI", 16, FontStyle.Bold)
        lblTitulo.ForeColor = Color.FromArgb(45, 62, 80)
        lblTitulo.Location = New Point(15, 10)

        lblInfo = New Label
        lblInfo.AutoSize = True
        lblInfo.Text = "Solo puede modificar las columnas suc1, suc2, suc3, suc4 y suc5. Los cambios se marcarán en amarillo."
        lblInfo.Font = New Font("Segoe UI", 9, FontStyle.Regular)
        lblInfo.ForeColor = Color.FromArgb(110, 110, 110)
        lblInfo.Location = New Point(17, 45)

        panelTop.Controls.Add(lblTitulo)
        panelTop.Controls.Add(lblInfo)

        panelBottom = New Panel
        panelBottom.Dock = DockStyle.Bottom
        panelBottom.Height = 70
        panelBottom.BackColor = Color.White
        panelBottom.Padding = New Padding(15, 10, 15, 10)

        btnGuardar = New Button
        btnGuardar.Text = "Guardar cambios"
        btnGuardar.Width = 180
        btnGuardar.Height = 42
        btnGuardar.FlatStyle = FlatStyle.Flat
        btnGuardar.FlatAppearance.BorderSize = 0
        btnGuardar.BackColor = Color.FromArgb(0, 120, 215)
        btnGuardar.ForeColor = Color.White
        btnGuardar.Font = New Font("Segoe UI", 10, FontStyle.Bold)
        btnGuardar.Cursor = Cursors.Hand
        btnGuardar.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        ' The panel has not been sized by docking yet, so this first position is provisional;
        ' panelBottom_Resize recomputes it once the panel gets its real width.
        btnGuardar.Location = New Point(panelBottom.Width - btnGuardar.Width - 20, 12)

        dgv = New DataGridView
        dgv.Dock = DockStyle.Fill
        dgv.BackgroundColor = Color.White
        dgv.BorderStyle = BorderStyle.None
        ' Users cannot add or delete rows, so every grid row maps to a loaded table row.
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dgv.AllowUserToResizeRows = False
        dgv.RowHeadersVisible = False
        dgv.SelectionMode = DataGridViewSelectionMode.CellSelect
        dgv.MultiSelect = False
        dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        dgv.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        dgv.EnableHeadersVisualStyles = False
        dgv.ColumnHeadersHeight = 38

        dgv.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(45, 62, 80)
        dgv.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
        dgv.ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 10, FontStyle.Bold)

        dgv.DefaultCellStyle.Font = New Font("Segoe UI", 10, FontStyle.Regular)
        dgv.DefaultCellStyle.SelectionBackColor = Color.FromArgb(220, 235, 252)
        dgv.DefaultCellStyle.SelectionForeColor = Color.Black
        dgv.DefaultCellStyle.BackColor = Color.White

        dgv.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(248, 250, 252)
        dgv.GridColor = Color.FromArgb(230, 230, 230)

        ' Add order matters for docking: the last added control is docked first, so the top and
        ' bottom panels claim their edges and the Fill grid takes the space left between them.
        Me.Controls.Add(dgv)
        Me.Controls.Add(panelBottom)
        Me.Controls.Add(panelTop)

        panelBottom.Controls.Add(btnGuardar)
        ' Keeps the button 20 pixels from the right edge whenever the panel's width changes. For
        ' example, a 900-pixel panel puts the 180-wide button at x = 700.
        AddHandler panelBottom.Resize, AddressOf panelBottom_Resize
    End Sub

    Private Sub panelBottom_Resize(sender As Object, e As EventArgs)
        If btnGuardar IsNot Nothing Then
            btnGuardar.Location = New Point(panelBottom.Width - btnGuardar.Width - 20, 12)
        End If
    End Sub

    Private Sub CargarDatos()
        Try
            ' Pending keys are dropped before reloading, so marks from rows already saved are not
            ' sent again.
            cambios.Clear()

            Dim sql As String = ""
            sql &= "SELECT id, codigo, valores, uso, correlativo, suc1, suc2, suc3, suc4, suc5 "
            sql &= "FROM `cat-002` "
            sql &= "WHERE uso = 'x' "
            sql &= "ORDER BY id ASC"

            dt = data.consultar(sql)

            If dt Is Nothing Then
                MessageBox.Show("No se pudieron cargar los datos.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Unbinding and clearing columns before rebinding makes the grid regenerate its
            ' columns and rows from the new table. ConfigurarGrid therefore always starts from
            ' fresh columns, and no yellow marks remain.
            dgv.DataSource = Nothing
            dgv.Columns.Clear()

            dgv.DataSource = dt
            ConfigurarGrid()

        Catch ex As Exception
            MessageBox.Show("Error al cargar datos: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ConfigurarGrid()
        ' Columns are looked up by name below, so a column absent from the result is simply
        ' skipped.
        If dgv.Columns.Count = 0 Then Exit Sub

        If dgv.Columns.Contains("id") Then
            dgv.Columns("id").HeaderText = "ID"
            dgv.Columns("id").ReadOnly = True
            dgv.Columns("id").FillWeight = 40
        End If

        If dgv.Columns.Contains("codigo") Then
            dgv.Columns("codigo").HeaderText = "Código"
            dgv.Columns("codigo").ReadOnly = True
            dgv.Columns("codigo").FillWeight = 50
        End If

        If dgv.Columns.Contains("valores") Then
            dgv.Columns("valores").HeaderText = "Documento"
            dgv.Columns("valores").ReadOnly = True
            dgv.Columns("valores").FillWeight = 180
        End If

        If dgv.Columns.Contains("uso") Then dgv.Columns("uso").Visible = False
        If dgv.Columns.Contains("correlativo") Then dgv.Columns("correlativo").Visible = False

        Dim columnasEditables() As String = {"suc1", "suc2", "suc3", "suc4", "suc5"}

        ' Every column is locked first, including any not named above, and only then are the five
        ' suc columns unlocked. The unlock must come after this loop or it would be undone.
        For i As Integer = 0 To dgv.Columns.Count - 1
            dgv.Columns(i).ReadOnly = True
        Next

        For i As Integer = 0 To columnasEditables.Length - 1
            If dgv.Columns.Contains(columnasEditables(i)) Then
                dgv.Columns(columnasEditables(i)).ReadOnly = False
                ' Headers become upper case, e.g. "suc1" shows as "SUC1".
                dgv.Columns(columnasEditables(i)).HeaderText = UCase(columnasEditables(i))
                dgv.Columns(columnasEditables(i)).FillWeight = 55
                dgv.Columns(columnasEditables(i)).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End If
        Next
    End Sub

    ''' <summary>
    ''' Lower-casing makes the check case-insensitive. The same test decides whether an edit may
    ''' start, whether the digits-only filter applies, and whether a change is tracked.
    ''' </summary>
    Private Function EsColumnaEditable(ByVal nombreColumna As String) As Boolean
        Select Case LCase(nombreColumna)
            Case "suc1", "suc2", "suc3", "suc4", "suc5"
                Return True
        End Select
        Return False
    End Function

    Private Sub dgv_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgv.CellBeginEdit
        Try
            ' Header cells report index -1 and are ignored.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

            Dim nombreColumna As String = dgv.Columns(e.ColumnIndex).Name

            ' A second guard besides the ReadOnly flags: any column outside suc1 to suc5 has its
            ' edit cancelled before the editor opens.
            If Not EsColumnaEditable(nombreColumna) Then
                e.Cancel = True
            End If

        Catch
        End Try
    End Sub

    Private Sub dgv_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles dgv.EditingControlShowing
        Try
            Dim txt As TextBox = TryCast(e.Control, TextBox)

            If txt IsNot Nothing Then
                ' The grid reuses its editing TextBox across cells, so the handler is removed
                ' before being conditionally added. Without this, each edit would attach another
                ' copy, and a non-suc cell would keep the digits-only filter.
                RemoveHandler txt.KeyPress, AddressOf SoloNumeros_KeyPress

                ' The event arguments carry no column, so the current cell identifies the column
                ' being edited.
                Dim nombreColumna As String = dgv.Columns(dgv.CurrentCell.ColumnIndex).Name

                If EsColumnaEditable(nombreColumna) Then
                    AddHandler txt.KeyPress, AddressOf SoloNumeros_KeyPress
                End If
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Control characters such as Backspace pass through; any other non-digit keystroke is
    ''' swallowed, so minus signs and decimal points cannot be typed.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Char.IsControl(e.KeyChar) Then Exit Sub
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub dgv_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellValueChanged
        Try
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
            If dgv.Columns(e.ColumnIndex) Is Nothing Then Exit Sub

            Dim nombreColumna As String = dgv.Columns(e.ColumnIndex).Name

            If Not EsColumnaEditable(nombreColumna) Then Exit Sub

            Dim idActual As String = ""
            ' A DBNull id leaves idActual empty, so the cell is still painted yellow but no key is
            ' recorded for it.
            If Not IsDBNull(dgv.Rows(e.RowIndex).Cells("id").Value) Then
                idActual = dgv.Rows(e.RowIndex).Cells("id").Value.ToString()
            End If

            If idActual <> "" Then
                ' For example, id 12 edited in suc4 gives the key "12|suc4", the same format
                ' GuardarCambios rebuilds for each row.
                Dim clave As String = idActual & "|" & nombreColumna
                If Not cambios.Contains(clave) Then
                    cambios.Add(clave)
                End If
            End If

            ' The yellow mark stays until the next CargarDatos rebinds the grid.
            dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.Yellow
            dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Color.Black

        Catch
        End Try
    End Sub

    Private Sub dgv_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgv.DataError
        ' Shows this fixed warning whatever column raised the error, in place of the grid's
        ' default error dialog.
        MessageBox.Show("Solo se permiten valores numéricos en las columnas suc1 a suc5.", "Dato inválido", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        e.Cancel = True
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        GuardarCambios()
    End Sub

    Private Sub GuardarCambios()
        Try
            ' Nothing is sent unless there are loaded rows and at least one recorded key.
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                MessageBox.Show("No hay datos para guardar.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If cambios.Count = 0 Then
                MessageBox.Show("No hay cambios pendientes por guardar.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim resultado As Integer = 0

            ' The button is disabled for the whole loop so it cannot be clicked again mid-save;
            ' Finally restores it.
            btnGuardar.Enabled = False
            btnGuardar.Text = "Guardando..."

            For i As Integer = 0 To dgv.Rows.Count - 1
                Dim fila As DataGridViewRow = dgv.Rows(i)
                If fila.IsNewRow Then Continue For

                Dim idActual As String = fila.Cells("id").Value.ToString()

                Dim huboCambio As Boolean = False
                Dim claveSuc1 As String = idActual & "|suc1"
                Dim claveSuc2 As String = idActual & "|suc2"
                Dim claveSuc3 As String = idActual & "|suc3"
                Dim claveSuc4 As String = idActual & "|suc4"
                Dim claveSuc5 As String = idActual & "|suc5"

                ' A row is updated if any of its five keys is pending. All five columns are then
                ' written from the current cell values, not only the edited ones.
                If cambios.Contains(claveSuc1) OrElse
                   cambios.Contains(claveSuc2) OrElse
                   cambios.Contains(claveSuc3) OrElse
                   cambios.Contains(claveSuc4) OrElse
                   cambios.Contains(claveSuc5) Then
                    huboCambio = True
                End If

                If huboCambio Then
                    ' Each value passes through ValorNumericoCelda, so only integer text or "0" is
                    ' placed into the statement.
                    Dim valorSuc1 As String = ValorNumericoCelda(fila, "suc1")
                    Dim valorSuc2 As String = ValorNumericoCelda(fila, "suc2")
                    Dim valorSuc3 As String = ValorNumericoCelda(fila, "suc3")
                    Dim valorSuc4 As String = ValorNumericoCelda(fila, "suc4")
                    Dim valorSuc5 As String = ValorNumericoCelda(fila, "suc5")

                    Dim sql As String = ""
                    sql &= "UPDATE `cat-002` SET "
                    sql &= "suc1 = " & valorSuc1 & ", "
                    sql &= "suc2 = " & valorSuc2 & ", "
                    sql &= "suc3 = " & valorSuc3 & ", "
                    sql &= "suc4 = " & valorSuc4 & ", "
                    sql &= "suc5 = " & valorSuc5 & " "
                    sql &= "WHERE id = " & idActual

                    ' resultado counts only rows the command reports as affected, so a row whose
                    ' UPDATE matches nothing is not counted.
                    Dim afectados As Integer = data.ejecutarcomandoOledb(sql)
                    If afectados > 0 Then
                        resultado += 1
                    End If
                End If
            Next

            MessageBox.Show("Cambios guardados correctamente. Registros actualizados: " & resultado, "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Reloading shows the stored values and clears both cambios and the yellow marks.
            CargarDatos()

        Catch ex As Exception
            MessageBox.Show("Error al guardar cambios: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs after success and after failure, so the button is never left disabled or
            ' showing "Guardando...".
            btnGuardar.Enabled = True
            btnGuardar.Text = "Guardar cambios"
        End Try
    End Sub

    ''' <summary>
    ''' Turns a cell into integer text for the UPDATE. Null, DBNull, blank or non-numeric values all
    ''' become "0". For example, " 42 " becomes "42", and "3.7" passes IsNumeric and CInt rounds it
    ''' to "4". A value beyond Integer range makes CInt throw, and the Catch turns that into "0".
    ''' </summary>
    Private Function ValorNumericoCelda(ByVal fila As DataGridViewRow, ByVal nombreColumna As String) As String
        Try
            If fila.Cells(nombreColumna).Value Is Nothing OrElse IsDBNull(fila.Cells(nombreColumna).Value) Then
                Return "0"
            End If

            If Trim(fila.Cells(nombreColumna).Value.ToString()) = "" Then
                Return "0"
            End If

            Dim texto As String = fila.Cells(nombreColumna).Value.ToString().Trim()

            If IsNumeric(texto) Then
                Dim numero As Integer = CInt(texto)
                Return numero.ToString()
            End If

            Return "0"

        Catch
            Return "0"
        End Try
    End Function

End Class
