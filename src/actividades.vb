''' <summary>
''' Searches activity entries by text and, when the fifth column of a result row is clicked, copies
''' that row's third cell into the activity field of emisordte and closes.
''' </summary>
Public Class actividades
    Dim data As New conexion
    Private Sub actividades_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub bbuscaractividad_Click(sender As Object, e As EventArgs) Handles bbuscaractividad.Click
        ' Backslashes and single quotes are doubled so the text stays inside the quoted LIKE
        ' pattern, e.g. O'Neil becomes O''Neil.
        ddatos.DataSource = data.consultar("Select * from `cat-019` where valores like '%" & tbuscaractividad.Text.Replace("\", "\\").Replace("'", "''") & "%'")
    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        If e.ColumnIndex = 4 Then
            emisordte.tactividad.Text = ddatos.CurrentRow.Cells(2).Value.ToString()
            Me.Close()
        End If
    End Sub
End Class
