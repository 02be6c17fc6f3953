''' <summary>
''' Searches a catalogue by description and returns the chosen row: the search fills the grid, and
''' clicking a cell writes that row's code and text into f_datosgenerales and closes the form.
''' </summary>
Public Class f_actividadeseconomicas
    Dim data As New conexion
    Private Sub f_actividadeseconomicas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub bbuscaractividad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbuscaractividad.Click
        ' The typed text is escaped and wrapped in % wildcards, so it matches anywhere in valores;
        ' empty text lists every row.
        ddatos.DataSource = data.consultar("Select * from `cat-019` where valores like '%" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(tdescripcion.Text) & "%'")
    End Sub

    Private Sub ddatos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' The code is left-padded with zeros to five characters, e.g. 123 becomes "00123".
        f_datosgenerales.tcodigoactividad.Text = ddatos.CurrentRow.Cells(1).Value.ToString.PadLeft(5, "0"c)
        f_datosgenerales.tactividad.Text = CStr(ddatos.CurrentRow.Cells(2).Value)
        Me.Close()
    End Sub
End Class
