''' <summary>
''' Keeps the ddatos grid in step with the ord_grupos table: each load, insert or delete reloads
''' every row sorted by name. Rows pass through f_ordenes.dconsulta as a staging grid, so that
''' grid's contents are replaced on each reload.
''' </summary>
Public Class ord_grupos
    Dim data As New conexion
    Public Sub cargardata()
        ddatos.Rows.Clear()
        f_ordenes.dconsulta.DataSource = data.consultar("Select * from ord_grupos ORDER by nombre")
        For Each dr As DataGridViewRow In f_ordenes.dconsulta.Rows
            ' Only the first two columns are copied across.
            ddatos.Rows.Add(dr.Cells(0).Value, dr.Cells(1).Value)
        Next
    End Sub
    Private Sub ord_grupos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargardata()
    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Column 2 acts as the delete button; clicks in other columns do nothing.
        If e.ColumnIndex = 2 Then
            data.ejecutarcomandoOledb("Delete from ord_grupos where id = '" & Replace(CStr(ddatos.CurrentRow.Cells(0).Value), "'", "''") & "'")
            MsgBox("Borrado exitosamente", MsgBoxStyle.Information)
            cargardata()
        End If
    End Sub

    Private Sub bregistrar_Click(sender As Object, e As EventArgs) Handles bregistrar.Click
        ' Doubling single quotes keeps an apostrophe in a name from ending the SQL literal; empty
        ' text is still inserted.
        data.ejecutarcomandoOledb("Insert into ord_grupos (nombre) values ('" & Replace(tregistrar.Text, "'", "''") & "')")
        tregistrar.Clear()
        tregistrar.Focus()
        cargardata()
    End Sub
End Class
