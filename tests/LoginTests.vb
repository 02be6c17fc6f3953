Imports DTE_Pro

''' <summary>
''' f_login as f_menu_Load leaves it (menu disabled, login shown on top), driven by a click on INGRESAR
''' with what the user typed. The messages it shows are answered with OK.
''' </summary>
Public Class LoginTests

    Private Shared Function Abrir() As f_login
        PruebaBase.Preparar()
        Dim menu As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
        menu.Enabled = False
        Dim f As f_login = DTE_Pro.My.MyProject.Forms.f_login
        f.Show()
        f.TopMost = True
        Return f
    End Function

    ''' <summary>Clicks INGRESAR; returns the captions of the message boxes it showed.</summary>
    Private Shared Function Ingresar(f As f_login, usuario As String, contrasena As String) As List(Of String)
        Dim avisos As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each m As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If m.GetType().Name = "MessageBoxForm" Then
                                       avisos.Add(m.Text)
                                       m.Close()
                                   End If
                               Next
                           End Sub
        f.tusuario.Text = usuario
        f.tcontrasena.Text = contrasena
        t.Start()
        Try
            f.bingresar.PerformClick()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return avisos
    End Function

    <Fact>
    Public Sub Ingreso_ConUsuarioSembrado_LlenaLaSesionConSuSucursalYHabilitaElMenu()
        Dim f As f_login = Abrir()
        Dim suc As DataRow = PruebaBase.Sql("SELECT * FROM sucursales WHERE nombre = (SELECT sucursal FROM usuarios WHERE usuario = 'admin')").Rows(0)
        Assert.NotEqual("", suc("cod_establecimiento").ToString)

        Assert.Empty(Ingresar(f, "admin", "admin"))

        Dim menu As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
        Assert.True(menu.Enabled)
        Assert.True(f.IsDisposed)
        Assert.Equal("admin", menu.tusuario.Text)
        Assert.Equal("ADMINISTRADOR", menu.trol.Text)
        Assert.Equal(suc("nombre").ToString, menu.tsucursal.Text)
        Assert.Equal(suc("cod_establecimiento").ToString, menu.tcodigoestablecimiento.Text)
        Assert.Equal(suc("cod_puntodeventa").ToString, menu.tpuntodeventa.Text)
        Assert.Equal(suc("aliassucursal").ToString, menu.suc_alias)
        Assert.Equal(suc("direccion").ToString, menu.suc_direccion)
        Assert.Equal(suc("telefono").ToString, menu.suc_telefono)
    End Sub

    <Fact>
    Public Sub ContrasenaIncorrecta_OConOtrasMayusculas_SeRechazaYElMenuSigueDeshabilitado()
        Dim f As f_login = Abrir()
        Dim menu As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
        menu.tusuario.Text = "-"
        Try
            For Each clave In {"otra", "ADMIN"}
                Assert.Equal({"Inicio de sesión"}, Ingresar(f, "admin", clave))
                Assert.False(menu.Enabled)
                Assert.False(f.IsDisposed)
                Assert.Equal("", f.tcontrasena.Text)
                Assert.Equal("-", menu.tusuario.Text)
            Next
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub UsuarioVacio_SeRechazaSinConsultarYElMenuSigueDeshabilitado()
        Dim f As f_login = Abrir()
        Dim menu As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
        menu.tusuario.Text = "-"
        Try
            Assert.Equal({"Inicio de sesión"}, Ingresar(f, "   ", "admin"))
            Assert.False(menu.Enabled)
            Assert.False(f.IsDisposed)
            Assert.Equal("admin", f.tcontrasena.Text)
            Assert.Equal("-", menu.tusuario.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CerrarSinIngresar_CierraElMenu()
        Dim f As f_login = Abrir()
        Dim cerrado As Boolean = False
        AddHandler DTE_Pro.My.MyProject.Forms.f_menu.FormClosed, Sub() cerrado = True
        f.Close()
        Assert.True(cerrado)
    End Sub

End Class
