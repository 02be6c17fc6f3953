''' <summary>
''' Lists, adds and deletes ajustesdeinventario rows for the metodo chosen in ttipo, using the
''' shared conexion instance for every query and command. Each insert or delete is followed by a
''' fresh query filtered on ttipo.Text, so the grid shows only rows of that metodo.
''' </summary>
Public Class f_metodos
    Dim data As New conexion
    Private Sub f_metodos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The first listing is fixed to ENTRADA, and ttipo is set to match so later filters and
        ' inserts use the same metodo.
        ddatos.DataSource = data.consultar("Select * from ajustesdeinventario where metodo = 'ENTRADA'")
        ttipo.Text = "ENTRADA"
    End Sub

    Private Sub ttipo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ttipo.SelectedIndexChanged
        ddatos.DataSource = data.consultar("Select * from ajustesdeinventario where metodo = @metodo", "@metodo", ttipo.Text)
    End Sub

    Private Sub bregistrar_Click(sender As System.Object, e As System.EventArgs) Handles bregistrar.Click
        ' Only the length is checked, so a description of just spaces is still inserted.
        If tdescripcion.TextLength > 0 Then
            data.ejecutarcomandoOledb("insert into ajustesdeinventario (metodo, descripcion) values (@metodo, @descripcion)", "@metodo", ttipo.Text, "@descripcion", tdescripcion.Text)
            ' The new row's metodo equals the filter value, so the refreshed grid includes it.
            ddatos.DataSource = data.consultar("Select * from ajustesdeinventario where metodo = @metodo", "@metodo", ttipo.Text)
            MsgBox("Registrado exitosamente ", MsgBoxStyle.Information)
            tdescripcion.Clear()
        Else
            MsgBox("Debes completar datos ", MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub ddatos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Only clicks in column index 3 act; clicks in other columns are ignored.
        If e.ColumnIndex = 3 Then
            Dim respuesta As MsgBoxResult = MsgBox("Desea eliminar este registro? ", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If respuesta = MsgBoxResult.Yes Then
                ' The row removed is the one whose id matches cell 0 of the grid's current row.
                data.ejecutarcomandoOledb("delete from ajustesdeinventario where id = '" & ddatos.CurrentRow.Cells(0).Value & "'")
                ddatos.DataSource = data.consultar("Select * from ajustesdeinventario where metodo = @metodo", "@metodo", ttipo.Text)
            Else
                ' Declining leaves the data unchanged and just drops the highlight.
                ddatos.ClearSelection()
            End If
        End If
    End Sub
End Class
