''' <summary>
''' Acts as a password gate over the orders form, which stays disabled while this form is open.
''' Pressing Enter compares the typed password with the users loaded into the menu form's grid. On a
''' match it sets the orders form's user, clears its rows and shows or hides admin buttons by role.
''' Closing without a match also closes the orders and menu forms.
''' </summary>
Public Class f_ordenes_desbloquear
    Dim data As New conexion
    ''' <summary>
    ''' Stays "no" until a password matches; FormClosed reads it to decide whether to close the
    ''' orders and menu forms.
    ''' </summary>
    Dim desbloquear As String
    Private Sub f_ordenes_desbloquear_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            If desbloquear = "no" Then
                f_ordenes.Close()
                f_menu.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub f_ordenes_desbloquear_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        desbloquear = "no"
        ' Loads the users into the menu form's grid, which the KeyDown handler then scans row by
        ' row.
        f_menu.dconsulta.DataSource = data.consultar("SELECT * FROM usuarios")
        f_ordenes.Enabled = False
    End Sub
    Private Sub tcontrasena_KeyDown(sender As Object, e As KeyEventArgs) Handles tcontrasena.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim contra As String = tcontrasena.Text.Trim
            Dim banderauno As Boolean = False
            Dim nombre As String = ""
            Dim rol As String = ""
            For Each row As DataGridViewRow In f_menu.dconsulta.Rows
                If row.IsNewRow Then Continue For
                ' Null or DBNull passwords are skipped, so such users can never match; the first
                ' matching row wins.
                If Not row.Cells("CONTRASENA").Value Is Nothing AndAlso Not IsDBNull(row.Cells("CONTRASENA").Value) Then
                    If row.Cells("CONTRASENA").Value.ToString.Trim = contra Then
                        nombre = row.Cells("USUARIO").Value.ToString
                        rol = row.Cells("ROL").Value.ToString
                        banderauno = True
                        f_ordenes.Enabled = True
                        Exit For
                    End If
                End If
            Next
            If banderauno Then
                f_ordenes.usuario = nombre
                desbloquear = "si"
                f_ordenes.ddatos.Rows.Clear()
                f_ordenes.tcargara.Text = "Selecciona M."
                f_ordenes.sumar()
                ' Only the exact role text ADMINISTRADOR shows the group and table buttons and
                ' sets borrarcomandado to "SI"; any other role gets "NO".
                If rol = "ADMINISTRADOR" Then
                    f_ordenes.bgrupos.Visible = True
                    f_ordenes.bmesas.Visible = True
                    f_ordenes.borrarcomandado = "SI"
                Else
                    f_ordenes.borrarcomandado = "NO"
                    f_ordenes.bgrupos.Visible = False
                    f_ordenes.bmesas.Visible = False
                End If
                ' FormClosed now sees desbloquear as "si", so the orders and menu forms stay open.
                Me.Close()
            Else
                MessageBox.Show("Contraseña incorrecta", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                tcontrasena.Clear()
                desbloquear = "no"
            End If
        End If
    End Sub

    Private Sub tcontrasena_TextChanged(sender As Object, e As EventArgs) Handles tcontrasena.TextChanged

    End Sub
End Class
