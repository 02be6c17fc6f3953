''' <summary>
''' Form whose load handler is empty, so it adds no behavior.
''' </summary>
Public Class f_autordelsistema

    Private Sub f_autordelsistema_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
