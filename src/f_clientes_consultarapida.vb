''' <summary>
''' Searches clients by a text fragment and returns the chosen client to f_cotizaciones. The search
''' button fills the grid from conexion, and clicking a cell in column 17 copies that row's first
''' two cells into the quote form before closing.
''' </summary>
Public Class f_clientes_consultarapida
    Private data As New conexion

    Private Sub f_clientes_consultarapida_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        tbuscar.Focus()
    End Sub

    Private Sub bbuscar_Click(sender As Object, e As EventArgs) Handles bbuscar.Click
        ' Doubling backslashes and single quotes keeps the typed text inside the quoted LIKE
        ' literals.
        Dim filtro As String = tbuscar.Text.Replace("\", "\\").Replace("'", "''")
        ' The fragment is wrapped in % in all four clauses, so a row matches if any of nombre,
        ' dui, telefono or nit contains it.
        ddatos.DataSource = data.consultar("Select * from clientes where nombre like '%" & filtro & "%' or dui " +
                                               "like '%" & filtro & "%' or telefono like '%" & filtro & "%' " +
                                               "or nit like '%" & filtro & "%'")
    End Sub

    Private Sub ddatos_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Clicks in any other column do nothing.
        If e.ColumnIndex = 17 Then
            f_cotizaciones.tnombrecliente.Text = ddatos.CurrentRow.Cells(1).Value
            f_cotizaciones.tidcliente.Text = ddatos.CurrentRow.Cells(0).Value
            Me.Close()
        End If
    End Sub

End Class
