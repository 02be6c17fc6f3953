''' <summary>
''' DTE > Emisor de DTE: the register of the session's branch. It is f_validaciondecaja, which lists
''' the ACTIVA registers of f_menu.tsucursal and checks the password into f_menu.dconsulta; when the
''' check finds the register, emisordte opens for it.
''' </summary>
Public Class f_caja_selector

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub f_caja_selector_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If tcaja.Items.Count = 0 Then
            MsgBox("No hay cajas activas en la sucursal " & f_menu.tsucursal.Text & "." & vbCrLf & "Abra una en Caja > Administrador de Cajas.", vbExclamation)
            Me.Close()
        Else
            tcontraseña.Focus()
        End If
    End Sub

    Private Sub tcontraseña_KeyDown(sender As Object, e As KeyEventArgs) Handles tcontraseña.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Button1.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Runs after f_validaciondecaja's own Button1 handler, which leaves the register matching the
    ''' name and password (or none) in f_menu.dconsulta.
    ''' </summary>
    Private Sub abrircaja(sender As Object, e As EventArgs) Handles Button1.Click
        Dim t As DataTable = TryCast(f_menu.dconsulta.DataSource, DataTable)
        If tcaja.SelectedIndex < 0 OrElse t Is Nothing OrElse t.Rows.Count = 0 Then
            MsgBox("Contraseña incorrecta para la caja " & tcaja.Text, vbCritical)
            tcontraseña.SelectAll()
            tcontraseña.Focus()
            Exit Sub
        End If
        emisordte.idcaja = CInt(t.Rows(0)("id"))
        emisordte.caja = t.Rows(0)("id").ToString & "-" & t.Rows(0)("nombre").ToString
        emisordte.Show()
        emisordte.mostrarcaja()
        emisordte.Activate()
        Me.Close()
    End Sub

End Class
