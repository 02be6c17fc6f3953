Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the active cash registers of the branch shown on the menu form, then writes caja rows into
''' the menu form's dconsulta grid: on each selection change it loads the rows matched by the
''' register's name, and on Button1 it loads the rows matched by name and password.
''' </summary>
Public Class f_validaciondecaja
    Dim data As New conexion()
    Private Sub f_validaciondecaja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The branch comes from the menu form's default instance, so that form must already hold
        ' it; DisplayMember and ValueMember are set after the DataSource.
        tcaja.DataSource = data.consultar("Select * from caja where sucursal = '" & MySqlHelper.EscapeString(My.Forms.f_menu.tsucursal.Text) & "' and estado = 'ACTIVA'")
        tcaja.DisplayMember = "nombre"
        tcaja.ValueMember = "id"
    End Sub

    Private Sub tcaja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tcaja.SelectedIndexChanged
        My.Forms.f_menu.dconsulta.DataSource = data.consultar("Select * from caja caja where nombre = '" & MySqlHelper.EscapeString(tcaja.Text) & "' and estado = 'ACTIVA'")

    End Sub

    Private Sub tcontraseña_TextChanged(sender As Object, e As EventArgs) Handles tcontraseña.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Unlike the selection query, this one has no estado filter; a name and password pair that
        ' matches nothing leaves the grid with no rows.
        My.Forms.f_menu.dconsulta.DataSource = data.consultar("Select * from caja where nombre = '" & MySqlHelper.EscapeString(tcaja.Text) & "' and contrasena = '" & MySqlHelper.EscapeString(tcontraseña.Text) & "' ")
    End Sub

End Class
