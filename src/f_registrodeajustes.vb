''' <summary>
''' Windows form that shows the ajustesdeinventario table in ddatos, adds an adjustment from ttipo
''' and tdescripcion, and deletes rows from the grid. Loading fills the dataset and sets the type to
''' ENTRADA. Registering refuses a description already in grid column 2, inserts the row, then
''' refills the dataset. Deleting needs a click in column 3 and a Yes answer.
''' </summary>
Public Class f_registrodeajustes
    Private data As New conexion

    Private Sub f_registrodeajustes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AjustesdeinventarioTableAdapter.Fill(Me.DteproDataSet.ajustesdeinventario)

        ttipo.Text = "ENTRADA"

    End Sub

    Private Sub bregistrar_Click(sender As Object, e As EventArgs) Handles bregistrar.Click

        Dim bandera As Boolean = False
        For Each fila As DataGridViewRow In ddatos.Rows
            If fila.IsNewRow Then Continue For

            ' Trimmed, case-sensitive match on column 2 only, so the same description under
            ' another method is also refused.
            If fila.Cells(2).Value.ToString.Trim = tdescripcion.Text.Trim Then
                bandera = True
                Exit For
            End If

        Next

        If bandera Then
            MessageBox.Show("El producto ya existe en la lista.", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else


            'procedimiento que registra ajuste
            data.ejecutarcomandoOledb("Insert into ajustesdeinventario (metodo, descripcion) values ('" & ttipo.Text.Replace("'", "''") & "','" & tdescripcion.Text.Replace("'", "''") & "')")
            MessageBox.Show("Ajuste registrado con éxito.", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
            'Actualiza contenido de datagrid
            Me.AjustesdeinventarioTableAdapter.Fill(Me.DteproDataSet.ajustesdeinventario)

        End If


    End Sub

    Private Sub ddatos_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        If e.ColumnIndex = 3 Then
            If MsgBox("Desea eliminar este registro? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                ' The id comes from column 0 of the current row, which is the row just clicked.
                data.ejecutarcomandoOledb("delete from ajustesdeinventario where id = '" & ddatos.CurrentRow.Cells(0).Value & "'")
                ddatos.Rows.Remove(ddatos.CurrentRow)
            End If

        End If
    End Sub


    Private Sub ttipo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ttipo.SelectedIndexChanged
        tdescripcion.Focus()
    End Sub
End Class
