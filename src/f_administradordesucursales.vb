''' <summary>
''' Lets the user view and edit the records of the sucursales table in the grid ddatos, and add new
''' branches named SUC1 to SUC10. On load, the grid's columns and styling are built, then
''' CargarSucursales fills the grid from the database and also binds the same table to a grid on
''' f_menu. bagregar only adds a highlighted row with an empty id to the grid. Nothing reaches the
''' database until bguardar walks every row, inserting the ones with no id and updating the others,
''' and then reloads. An empty id cell is the shared marker of an unsaved row for saving, for
''' choosing the next name and for the hover colours.
''' </summary>
Public Class f_administradordesucursales

    ''' <summary>
    ''' Database helper used both to read the table (consultar) and to run each INSERT or UPDATE
    ''' (ejecutarcomandoOledb).
    ''' </summary>
    Private data As New conexion
    ''' <summary>
    ''' Holds the most recently loaded branch table; it is replaced on each reload and is the same
    ''' object bound to f_menu's dconsulta grid.
    ''' </summary>
    Private dtSucursales As New DataTable

    Private Sub f_administradordesucursales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Order matters: the columns must exist before CargarSucursales adds rows by position. Any
        ' failure, including a failed query, ends in the single message below and can leave the
        ' grid partly built.
        Try
            ConfigurarGrid()
            EstiloModernoGrid()
            CargarSucursales()
        Catch ex As Exception
            MessageBox.Show("Error al cargar sucursales: " & ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ConfigurarGrid()
        ' Rows are cleared before the columns so the grid is rebuilt from nothing each time this
        ' runs.
        ddatos.Rows.Clear()
        ddatos.Columns.Clear()

        ddatos.AllowUserToAddRows = False
        ddatos.AllowUserToDeleteRows = False
        ddatos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ddatos.MultiSelect = False
        ddatos.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' EditOnEnter puts a cell into edit mode as soon as it gets focus, so the editable columns
        ' below can be typed into without a double click.
        ddatos.EditMode = DataGridViewEditMode.EditOnEnter

        ' These column names are the keys the other methods use in Cells(...), and their order
        ' must match the positional values passed to Rows.Add in CargarSucursales and
        ' bagregar_Click.
        ddatos.Columns.Add("id", "ID")
        ddatos.Columns.Add("nombre", "Nombre")
        ddatos.Columns.Add("asignacion", "Asignación")
        ddatos.Columns.Add("cod_establecimiento", "Cod. Establecimiento")
        ddatos.Columns.Add("cod_puntodeventa", "Cod. Punto de Venta")
        ddatos.Columns.Add("aliassucursalventa", "Alias Sucursal Venta")
        ddatos.Columns.Add("direccion", "Dirección")
        ddatos.Columns.Add("telefono", "Teléfono")

        ' id, nombre and asignacion are not edited in the grid: id comes from the database and the
        ' other two are set when a row is added, and the UPDATE in bguardar_Click never writes
        ' them.
        ddatos.Columns("id").ReadOnly = True
        ddatos.Columns("nombre").ReadOnly = True
        ddatos.Columns("asignacion").ReadOnly = True
        ddatos.Columns("cod_establecimiento").ReadOnly = False
        ddatos.Columns("cod_puntodeventa").ReadOnly = False
        ddatos.Columns("aliassucursalventa").ReadOnly = False
        ddatos.Columns("direccion").ReadOnly = False
        ddatos.Columns("telefono").ReadOnly = False

        ddatos.Columns("id").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ddatos.Columns("nombre").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ddatos.Columns("asignacion").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ddatos.Columns("id").Width = 55
        ddatos.Columns("nombre").Width = 90
        ddatos.Columns("asignacion").Width = 90
        ddatos.Columns("cod_establecimiento").Width = 120
        ddatos.Columns("cod_puntodeventa").Width = 120
        ddatos.Columns("aliassucursalventa").Width = 140
        ddatos.Columns("direccion").Width = 220
        ddatos.Columns("telefono").Width = 100
    End Sub

    Private Sub EstiloModernoGrid()
        With ddatos
            .BorderStyle = BorderStyle.None
            .BackgroundColor = Color.White
            ' Header visual styles must be off for the header back and fore colours below to take
            ' effect.
            .EnableHeadersVisualStyles = False
            .GridColor = Color.FromArgb(225, 225, 225)
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
            .ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(33, 150, 243)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 10, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersHeight = 42
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .DefaultCellStyle.BackColor = Color.White
            .DefaultCellStyle.ForeColor = Color.FromArgb(40, 40, 40)
            .DefaultCellStyle.Font = New Font("Segoe UI", 10, FontStyle.Regular)
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(210, 235, 255)
            .DefaultCellStyle.SelectionForeColor = Color.FromArgb(20, 20, 20)
            ' This alternating colour is the same one ddatos_CellMouseLeave restores on odd-index
            ' rows after a hover.
            .AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(248, 250, 252)
            .CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
            .RowHeadersVisible = False
            .RowTemplate.Height = 34
            .DefaultCellStyle.Padding = New Padding(3, 0, 3, 0)
        End With
    End Sub

    Private Sub CargarSucursales()
        ' Clearing first also discards any added rows that were not yet saved.
        ddatos.Rows.Clear()

        dtSucursales = data.consultar("SELECT * FROM sucursales ORDER BY nombre ASC")
        ' The same DataTable is handed to a grid on f_menu, so that form shows whatever was last
        ' loaded here.
        My.Forms.f_menu.dconsulta.DataSource = dtSucursales

        Dim id As String = ""
        Dim nombre As String = ""
        Dim asignacion As String = ""
        Dim cod_establecimiento As String = ""
        Dim cod_puntodeventa As String = ""
        Dim aliassucursalventa As String = ""
        Dim direccion As String = ""
        Dim telefono As String = ""

        ' Convert.ToString turns DBNull fields into empty strings, so null columns show as blank
        ' cells. The database column aliassucursal feeds the grid column aliassucursalventa.
        For Each row As DataRow In dtSucursales.Rows
            id = Convert.ToString(row("id"))
            nombre = Convert.ToString(row("nombre"))
            asignacion = Convert.ToString(row("asignacion"))
            cod_establecimiento = Convert.ToString(row("cod_establecimiento"))
            cod_puntodeventa = Convert.ToString(row("cod_puntodeventa"))
            aliassucursalventa = Convert.ToString(row("aliassucursal"))
            direccion = Convert.ToString(row("direccion"))
            telefono = Convert.ToString(row("telefono"))

            ddatos.Rows.Add(id, nombre, asignacion, cod_establecimiento, cod_puntodeventa, aliassucursalventa, direccion, telefono)
        Next
    End Sub

    ''' <summary>
    ''' Returns the lowest n from 1 to 10 for which no grid row is named SUCn, comparing the
    ''' trimmed, upper-cased name, or 0 when all ten exist. Unsaved rows count too: with SUC1, SUC2
    ''' and SUC4 present it returns 3, and once that row is added a second call returns 5. Names
    ''' outside SUC1 to SUC10 are ignored.
    ''' </summary>
    Private Function ObtenerSiguienteSucursal() As Integer
        For i As Integer = 1 To 10
            Dim existe As Boolean = False

            For Each row As DataGridViewRow In ddatos.Rows
                If Not row.IsNewRow Then
                    If Convert.ToString(row.Cells("nombre").Value).Trim().ToUpper() = "SUC" & i.ToString() Then
                        existe = True
                        Exit For
                    End If
                End If
            Next

            If Not existe Then
                Return i
            End If
        Next

        Return 0
    End Function

    Private Sub bagregar_Click(sender As Object, e As EventArgs) Handles bagregar.Click
        Try
            Dim siguiente As Integer = ObtenerSiguienteSucursal()

            ' 0 is the value from ObtenerSiguienteSucursal meaning every name from SUC1 to SUC10
            ' is taken.
            If siguiente = 0 Then
                MessageBox.Show("Ya existen las sucursales desde SUC1 hasta SUC10.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim nuevoNombre As String = "SUC" & siguiente.ToString()
            ' The assignment pairs with the name by number; for example, SUC3 gets e3.
            Dim nuevaAsignacion As String = "e" & siguiente.ToString()

            ' The empty id marks the row as unsaved: bguardar_Click will INSERT it, and the hover
            ' handlers keep it yellow.
            ddatos.Rows.Add("", nuevoNombre, nuevaAsignacion, "", "", "", "", "")

            Dim filaNueva As Integer = ddatos.Rows.Count - 1
            ' The new row is the last one because AllowUserToAddRows is False, so there is no
            ' trailing new-row placeholder.
            ddatos.Rows(filaNueva).DefaultCellStyle.BackColor = Color.FromArgb(255, 249, 196)

        Catch ex As Exception
            MessageBox.Show("Error al agregar sucursal: " & ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click
        Try
            Dim id As String = ""
            Dim nombre As String = ""
            Dim asignacion As String = ""
            Dim cod_establecimiento As String = ""
            Dim cod_puntodeventa As String = ""
            Dim aliassucursalventa As String = ""
            Dim direccion As String = ""
            Dim telefono As String = ""

            Dim sql As String = ""

            ' Every row is written on each save, not only the edited ones, and rows with a blank
            ' name are skipped. Each statement runs on its own, so if one fails the loop stops,
            ' earlier rows stay written and the grid is not reloaded.
            For Each row As DataGridViewRow In ddatos.Rows
                If Not row.IsNewRow Then
                    id = Trim(Convert.ToString(row.Cells("id").Value))
                    nombre = Trim(Convert.ToString(row.Cells("nombre").Value))
                    asignacion = Trim(Convert.ToString(row.Cells("asignacion").Value))
                    cod_establecimiento = Trim(Convert.ToString(row.Cells("cod_establecimiento").Value))
                    cod_puntodeventa = Trim(Convert.ToString(row.Cells("cod_puntodeventa").Value))
                    aliassucursalventa = Trim(Convert.ToString(row.Cells("aliassucursalventa").Value))
                    direccion = Trim(Convert.ToString(row.Cells("direccion").Value))
                    telefono = Trim(Convert.ToString(row.Cells("telefono").Value))

                    If nombre <> "" Then
                        ' An empty id means the row came from bagregar_Click, so all seven fields
                        ' are inserted. Single quotes in each value are doubled before being
                        ' placed inside the quoted SQL literals.
                        If id = "" Then
                            sql = "INSERT INTO sucursales(" & _
                                  "nombre, " & _
                                  "asignacion, " & _
                                  "cod_establecimiento, " & _
                                  "cod_puntodeventa, " & _
                                  "aliassucursal, " & _
                                  "direccion, " & _
                                  "telefono" & _
                                  ") VALUES(" & _
                                  "'" & nombre.Replace("'", "''") & "'," & _
                                  "'" & asignacion.Replace("'", "''") & "'," & _
                                  "'" & cod_establecimiento.Replace("'", "''") & "'," & _
                                  "'" & cod_puntodeventa.Replace("'", "''") & "'," & _
                                  "'" & aliassucursalventa.Replace("'", "''") & "'," & _
                                  "'" & direccion.Replace("'", "''") & "'," & _
                                  "'" & telefono.Replace("'", "''") & "')"
                        Else
                            ' Existing rows update only the five editable columns, matched by the
                            ' numeric value of id.
                            sql = "UPDATE sucursales SET " & _
                                  "cod_establecimiento='" & cod_establecimiento.Replace("'", "''") & "', " & _
                                  "cod_puntodeventa='" & cod_puntodeventa.Replace("'", "''") & "', " & _
                                  "aliassucursal='" & aliassucursalventa.Replace("'", "''") & "', " & _
                                  "direccion='" & direccion.Replace("'", "''") & "', " & _
                                  "telefono='" & telefono.Replace("'", "''") & "' " & _
                                  "WHERE id=" & Val(id)
                        End If

                        data.ejecutarcomandoOledb(sql)
                    End If
                End If
            Next

            MessageBox.Show("Cambios guardados correctamente.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Reloading picks up the ids the database assigned to inserted rows, so those rows are
            ' no longer treated as new.
            CargarSucursales()

        Catch ex As Exception
            MessageBox.Show("Error al guardar cambios: " & ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ddatos_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellMouseEnter
        ' RowIndex is -1 for the header row, which is ignored.
        If e.RowIndex >= 0 Then
            ' The hover colour depends on whether the row is saved: a darker yellow for unsaved
            ' rows and light blue for saved ones.
            If Trim(Convert.ToString(ddatos.Rows(e.RowIndex).Cells("id").Value)) = "" Then
                ddatos.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.FromArgb(255, 244, 170)
            Else
                ddatos.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.FromArgb(232, 245, 255)
            End If
        End If
    End Sub

    Private Sub ddatos_CellMouseLeave(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellMouseLeave
        If e.RowIndex >= 0 Then
            If Trim(Convert.ToString(ddatos.Rows(e.RowIndex).Cells("id").Value)) = "" Then
                ' Unsaved rows return to the same pale yellow set in bagregar_Click.
                ddatos.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.FromArgb(255, 249, 196)
            Else
                ' The hover overwrote the row's own back colour, so saved rows get back white or
                ' the alternating colour by index parity, matching
                ' AlternatingRowsDefaultCellStyle.
                If e.RowIndex Mod 2 = 0 Then
                    ddatos.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
                Else
                    ddatos.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.FromArgb(248, 250, 252)
                End If
            End If
        End If
    End Sub
End Class
