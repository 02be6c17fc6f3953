' Lists the dining tables from ord_mesas in the ddatos grid with id, name, active-order total and
' group, and lets the user add, delete or filter tables, edit a table's group, save the tip
' percentage, and send one table's orders to emisordte. Rows are read with data.consultar into the
' dconsulta grids of f_ordenes and f_menu, then copied row by row into ddatos. Every refill turns
' evaluarcambios off first and back on at the end, so CellValueChanged writes a group to the
' database only for edits made by the user.
Imports System.Data.OleDb
Public Class f_mesasadmin
    Dim data As New conexion
    ''' <summary>
    ''' When set to "si", Load calls loaddata, which also computes totals; any other value leaves
    ''' every total at "0.00".
    ''' </summary>
    Public cargardata As String
    Public Sub loaddata()
        ' Off while rows and totals are written (Mono raises CellValueChanged for Rows.Add too), or each
        ' one would store a group change.
        evaluarcambios = False
        ddatos.Rows.Clear()
        f_ordenes.dconsulta.DataSource = data.consultar("Select * from ord_mesas ORDER by nombre")
        For Each row As DataGridViewRow In f_ordenes.dconsulta.Rows
            ' Source columns 0, 1 and 4 fill grid columns 0, 1 and 3; column 3 is what
            ' CellValueChanged saves as grupo, and column 2 starts as a placeholder.
            Me.ddatos.Rows.Add(row.Cells(0).Value, row.Cells(1).Value, "0.00", row.Cells(4).Value.ToString)
        Next

        If ddatos.Rows.Count > 0 Then
            ' Scrolls to the last table and selects it; the ClearSelection after the totals loop
            ' removes that selection again.
            ddatos.FirstDisplayedScrollingRowIndex = ddatos.Rows.Count - 1
            ddatos.Rows(ddatos.Rows.Count - 1).Selected = True
        End If
        Dim valor As Single = 0.0
        For Each row As DataGridViewRow In ddatos.Rows
            valor = 0.0
            ' Orders are matched by table name (grid column 1), not id, and only ACTIVO ones
            ' count; column 7 of each is summed, so orders of 12.50 and 7.25 show "19.75".
            f_menu.dconsulta.DataSource = data.consultar("Select * from ord_ordenes where idmesa = '" & row.Cells(1).Value.ToString.Replace("'", "''") & "' and estado = 'ACTIVO'")
            valor = 0.0
            For Each md As DataGridViewRow In f_menu.dconsulta.Rows
                valor += md.Cells(7).Value
            Next
            row.Cells(2).Value = valor.ToString("n2")
        Next
        ddatos.ClearSelection()
        evaluarcambios = True

    End Sub

    Private Sub f_mesasadmin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tpropina.Text = f_menu.valor_propina
        evaluarcambios = False
        ' Loads the groups table into the dataset before any row is shown.
        Me.Ord_gruposTableAdapter.Fill(Me.DteproDataSet.ord_grupos)
        ' Mono makes the form's BindingContext when the GRUPO combo first opens, and that ends the edit
        ' storing the row object as the group; made here first.
        Dim contexto As BindingContext = Me.BindingContext
        If cargardata = "si" Then
            loaddata()
            evaluarcambios = True
        Else
            ' Same fill as loaddata but without the per-table order queries, so totals stay
            ' "0.00".
            ddatos.Rows.Clear()
            f_ordenes.dconsulta.DataSource = data.consultar("Select * from ord_mesas ORDER by nombre")
            For Each row As DataGridViewRow In f_ordenes.dconsulta.Rows
                Me.ddatos.Rows.Add(row.Cells(0).Value, row.Cells(1).Value, "0.00", row.Cells(4).Value.ToString)
            Next
            If ddatos.Rows.Count > 0 Then
                ddatos.FirstDisplayedScrollingRowIndex = ddatos.Rows.Count - 1
                ddatos.Rows(ddatos.Rows.Count - 1).Selected = True
            End If
            evaluarcambios = True
        End If
       
    End Sub
    Private Sub bagregar_Click(sender As Object, e As EventArgs) Handles bagregar.Click
        Dim newMesaName As String = tdescripcion.Text.Trim()

        If newMesaName = "" Then
            MessageBox.Show("Escribe un nombre.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            tdescripcion.Focus()
            Exit Sub
        End If
        ' Only rows now in the grid are compared, so after an OCUPADA or DISPONIBLE filter, tables
        ' hidden by it are not checked; the match ignores case and surrounding spaces.
        For Each row As DataGridViewRow In ddatos.Rows
            If row.IsNewRow Then Continue For

            Dim existingName As String = ""

            If row.Cells(1).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(1).Value) Then
                existingName = row.Cells(1).Value.ToString().Trim()
            End If
            If String.Equals(existingName, newMesaName, StringComparison.OrdinalIgnoreCase) Then
                MessageBox.Show("Ya existe una mesa con ese nombre.", "Duplicado", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                tdescripcion.SelectAll()
                tdescripcion.Focus()

                Exit Sub
            End If
        Next
        ' Doubling quotes keeps the name a single SQL literal: O'Hara is sent as O''Hara.
        Dim safeName As String = newMesaName.Replace("'", "''")

        data.ejecutarcomandoOledb("INSERT INTO ord_mesas (nombre, estado) VALUES ('" & safeName & "', 'DISPONIBLE')")

        ' Reloads the full, unfiltered list with totals, so the new DISPONIBLE table shows.
        loaddata()
        tdescripcion.Clear()

    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Clicking a total copies the table's active orders into emisordte as AFECTAS lines, adds
        ' a tip line, and closes this form.
        If e.ColumnIndex = 2 Then
            f_menu.dconsulta.DataSource = data.consultar("Select * from ord_ordenes where idmesa = '" & ddatos.CurrentRow.Cells(1).Value.ToString.Replace("'", "''") & "' and estado = 'ACTIVO'")
            emisordte.tidoperaciones.Text = ddatos.CurrentRow.Cells(1).Value.ToString
            Dim codigo, descripcion As String
            Dim cantidad, precio, monto, valor As Single
            valor = 0.0
            For Each row As DataGridViewRow In f_menu.dconsulta.Rows
                codigo = row.Cells("codigo").Value.ToString
                descripcion = row.Cells("descripcion").Value.ToString
                cantidad = row.Cells("cantidad").Value
                precio = row.Cells("precio").Value
                monto = row.Cells("monto").Value.ToString
                ' Values are converted implicitly from the cell text to Single, so each monto must
                ' read as a number.
                valor += row.Cells("monto").Value.ToString
                emisordte.ddatos.Rows.Add(codigo, cantidad, descripcion, precio, monto, "AFECTAS")
            Next
            Dim propina As Single
            ' The tip is a percentage of the summed amounts: 50.00 at 10 gives 5.00, added as one
            ' line with code "0" and quantity 1.
            propina = valor * (f_menu.valor_propina / 100)
            ' A tip of zero, from no orders or a zero percentage, adds no line.
            If propina > 0 Then
                emisordte.ddatos.Rows.Add("0", "1", "PROPINA", propina.ToString("N2"), propina.ToString("N2"), "AFECTAS")
            End If
            emisordte.sumar()
            Me.Close()

        End If
        ' Column 5 deletes the table by id after confirmation; the row is removed from the grid
        ' directly instead of reloading.
        If e.ColumnIndex = 5 Then

            If MsgBox("Desea eliminar este producto? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                data.ejecutarcomandoOledb("Delete from ord_mesas where id = '" & ddatos.CurrentRow.Cells(0).Value & "'")
                ddatos.Rows.Remove(ddatos.CurrentRow)
                ddatos.ClearSelection()
            End If
        End If
    End Sub

    Private Sub ddatos_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellValueChanged
        ' Writes the current row's column 3 as its group, keyed by the id in column 0; refills
        ' keep this off.
        If evaluarcambios = True Then
            MsgBox("cambiado")
            data.ejecutarcomandoOledb("Update ord_mesas set grupo = '" & ddatos.CurrentRow.Cells(3).Value.ToString.Replace("'", "''") & "' WHERE id = '" & ddatos.CurrentRow.Cells(0).Value & "'")

        End If
    End Sub

    Private Sub bguardarpropina_Click(sender As Object, e As EventArgs) Handles bguardarpropina.Click
        ' Blocks non-numeric text before it reaches the configuration row or the in-memory value.
        If Not IsNumeric(tpropina.Text) Then
            MsgBox("Escribe un valor numérico.", MsgBoxStyle.Information)
            tpropina.Focus()
            Exit Sub
        End If
        ' Configuration row 10 holds the tip percentage; the in-memory value and f_ordenes totals
        ' are updated right after so they agree with it.
        data.ejecutarcomandoOledb("Update configuraciones set valor = '" & tpropina.Text.Replace("'", "''") & "' where id = 10 ")
        f_menu.valor_propina = tpropina.Text
        f_ordenes.sumar()
        MsgBox("Actualizado exitosamente", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Shows only OCUPADA tables; totals are not computed here and stay "0.00".
    ''' </summary>
    Private Sub bocupadas_Click(sender As Object, e As EventArgs) Handles bocupadas.Click
        evaluarcambios = False
        ddatos.Rows.Clear()
        f_ordenes.dconsulta.DataSource = data.consultar("Select * from ord_mesas where estado = 'OCUPADA' ORDER by nombre")
        For Each row As DataGridViewRow In f_ordenes.dconsulta.Rows
            Me.ddatos.Rows.Add(row.Cells(0).Value, row.Cells(1).Value, "0.00", row.Cells(4).Value.ToString)
        Next

        If ddatos.Rows.Count > 0 Then
            ddatos.FirstDisplayedScrollingRowIndex = ddatos.Rows.Count - 1
            ddatos.Rows(ddatos.Rows.Count - 1).Selected = True
        End If

        ddatos.ClearSelection()
        evaluarcambios = True
    End Sub

    ''' <summary>
    ''' Shows only DISPONIBLE tables, filled the same way as the OCUPADA filter.
    ''' </summary>
    Private Sub blibres_Click(sender As Object, e As EventArgs) Handles blibres.Click
        evaluarcambios = False
        ddatos.Rows.Clear()
        f_ordenes.dconsulta.DataSource = data.consultar("Select * from ord_mesas where estado = 'DISPONIBLE' ORDER by nombre")
        For Each row As DataGridViewRow In f_ordenes.dconsulta.Rows
            Me.ddatos.Rows.Add(row.Cells(0).Value, row.Cells(1).Value, "0.00", row.Cells(4).Value.ToString)
        Next

        If ddatos.Rows.Count > 0 Then
            ddatos.FirstDisplayedScrollingRowIndex = ddatos.Rows.Count - 1
            ddatos.Rows(ddatos.Rows.Count - 1).Selected = True
        End If

        ddatos.ClearSelection()
        evaluarcambios = True
    End Sub
    ''' <summary>
    ''' Gate for CellValueChanged: False during every programmatic fill, True once the grid is ready
    ''' for user edits.
    ''' </summary>
    Public evaluarcambios As Boolean
End Class
