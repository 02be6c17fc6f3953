''' <summary>
''' Writes the typed description, with the attribute text in parentheses, into the third cell of the
''' orders grid's current row, then closes.
''' </summary>
Public Class f_ordenes_atributos
    Private Sub baplicar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles baplicar.Click
        Dim fila As DataGridViewRow
        fila = f_ordenes.ddatos.CurrentRow
        fila.Cells(2).Value = tdescripcion.Text & " (" & tatributo.Text & ")"
        Me.Close()
    End Sub
End Class
