Public Class f_login

    Dim data As New conexion
    Dim ingreso As Boolean = False

    Private Sub f_login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ingreso = False
        Me.ActiveControl = tusuario
    End Sub

    ' f_menu queda deshabilitado mientras el login está abierto; cerrarlo sin ingresar cierra el sistema,
    ' igual que f_ordenes_desbloquear cierra f_menu cuando no se desbloquea.
    Private Sub f_login_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            If Not ingreso Then
                habilitarmenu()
                f_menu.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ' En Mono, f_menu se deshabilita en su Load antes de crear su ventana, que queda deshabilitada: Enabled = True no
    ' la habilita en el formulario principal, que así no recibe clics ni se deja cerrar. Se habilita también la
    ' ventana (XplatUI no existe en .NET, donde basta Enabled).
    Private Sub habilitarmenu()
        f_menu.Enabled = True
        Dim xplat As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI")
        If xplat IsNot Nothing Then xplat.GetMethod("EnableWindow", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).Invoke(Nothing, New Object() {f_menu.Handle, True})
    End Sub

    Private Sub bingresar_Click(sender As Object, e As EventArgs) Handles bingresar.Click
        Dim usuario As String = tusuario.Text.Trim
        Dim contra As String = tcontrasena.Text
        If usuario = "" OrElse contra = "" Then
            MessageBox.Show("Digite el usuario y la contraseña.", "Inicio de sesión", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Try
            ' La contraseña se compara exacta (mayúsculas y minúsculas) con la del usuario
            Dim fila As DataRow = Nothing
            For Each row As DataRow In data.consultar("SELECT * FROM usuarios WHERE usuario = @usuario", "@usuario", usuario).Rows
                If row("contrasena").ToString = contra Then
                    fila = row
                    Exit For
                End If
            Next
            If fila Is Nothing Then
                MessageBox.Show("Usuario o contraseña incorrectos.", "Inicio de sesión", MessageBoxButtons.OK, MessageBoxIcon.Error)
                tcontrasena.Clear()
                tcontrasena.Focus()
                Exit Sub
            End If

            Dim sucursal As String = fila("sucursal").ToString
            Dim tsuc As DataTable = data.consultar("SELECT * FROM sucursales WHERE nombre = @nombre", "@nombre", sucursal)
            Dim establecimiento As String = "", puntodeventa As String = ""
            Dim alias_ As String = "", direccion As String = "", telefono As String = ""
            If tsuc.Rows.Count > 0 Then
                establecimiento = Convert.ToString(tsuc.Rows(0)("cod_establecimiento"))
                puntodeventa = Convert.ToString(tsuc.Rows(0)("cod_puntodeventa"))
                alias_ = Convert.ToString(tsuc.Rows(0)("aliassucursal"))
                direccion = Convert.ToString(tsuc.Rows(0)("direccion"))
                telefono = Convert.ToString(tsuc.Rows(0)("telefono"))
            End If

            '         ****************************************** Datos de la sesión en f_menu ******************************
            f_menu.tusuario.Text = fila("usuario").ToString
            f_menu.trol.Text = fila("rol").ToString
            f_menu.tsucursal.Text = sucursal
            f_menu.tcodigoestablecimiento.Text = establecimiento
            f_menu.tpuntodeventa.Text = puntodeventa
            f_menu.suc_alias = alias_
            f_menu.suc_direccion = direccion
            f_menu.suc_telefono = telefono
            Dim tdatos As DataTable = data.consultar("SELECT nombrecomercialamostrar FROM datosgenerales")
            If tdatos.Rows.Count > 0 Then f_menu.tnombrecomercial.Text = tdatos.Rows(0)(0).ToString
            ' f_productos lee nombre (1) y aliassucursal (5) de esta lista
            f_menu.dsucursales.DataSource = data.consultar("SELECT * FROM sucursales")

            ingreso = True
            habilitarmenu()
            Me.Close()
            f_menu.Activate()
        Catch ex As Exception
            MessageBox.Show("Error al iniciar sesión: " & ex.Message, "Inicio de sesión", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
