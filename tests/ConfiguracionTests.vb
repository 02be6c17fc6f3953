Imports DTE_Pro

''' <summary>Configuración: mail, issuer data (logo, activity, production mode), general settings and branches, correlatives, author.</summary>
Public Class ConfiguracionTests

    <Fact>
    Public Sub Correo_GuardaLosDatosDelServidor()
        Dim menu As f_menu = Sesion()
        menu.CorreoToolStripMenuItem.PerformClick()
        Dim f As f_correo = DTE_Pro.My.MyProject.Forms.f_correo
        Dim original As DataRow = PruebaBase.Sql("SELECT * FROM correo").Rows(0)
        Try
            Assert.Equal("ventas@dtepro.local", f.tcorreo.Text)
            f.tasunto.Text = "Su documento"
            f.tcuerpo.Text = "Adjuntamos su documento."
            f.tpuerto.Text = "587"
            Responder(Sub() f.bguardar.PerformClick())
            Dim c As DataRow = PruebaBase.Sql("SELECT * FROM correo").Rows(0)
            Assert.Equal("Su documento", c("asunto"))
            Assert.Equal("Adjuntamos su documento.", c("cuerpo"))
            Assert.Equal("localhost", c("servidor"))
            Assert.Equal(1, PruebaBase.Sql("SELECT * FROM correo").Rows.Count)
        Finally
            f.Close()
            PruebaBase.Ejecutar("UPDATE correo SET asunto = '" & original("asunto").ToString & "', cuerpo = '" & original("cuerpo").ToString & "'")
        End Try
    End Sub

    <Fact>
    Public Sub DatosGenerales_GuardaEmisorActividadYLogo()
        Dim menu As f_menu = Sesion()
        Dim original As DataRow = PruebaBase.Sql("SELECT * FROM datosgenerales").Rows(0)
        menu.DatosGeneralesToolStripMenuItem.PerformClick()
        Dim f As f_datosgenerales = DTE_Pro.My.MyProject.Forms.f_datosgenerales
        Try
            Assert.Equal("0614-201090-101-1", f.tnit.Text)
            Assert.Equal("San Salvador", f.tdepto.Text)
            f.ttelefono.Text = "2222-1111"
            f.tmunicipio.Text = "Soyapango"
            f.bbuscaractividad.PerformClick()
            Dim act As f_actividadeseconomicas = DTE_Pro.My.MyProject.Forms.f_actividadeseconomicas
            act.tdescripcion.Text = "combustibles"
            act.bbuscaractividad.PerformClick()
            Assert.Equal(1, act.ddatos.Rows.Count)
            Celda(act.ddatos, 0, 4)
            Assert.Equal("47300", f.tcodigoactividad.Text)
            Responder(Sub() f.bguardar.PerformClick())
            Dim d As DataRow = PruebaBase.Sql("SELECT * FROM datosgenerales").Rows(0)
            Assert.Equal("47300", d("actividad_codigo"))
            Assert.Equal("Venta al por menor de combustibles para automotores", d("actividad"))
            Assert.Equal("17", d("municipio_codigo"))
            Assert.Equal("2222-1111", d("telefono"))
            Assert.Equal("2222-1111", PruebaBase.Sql("SELECT telefono FROM sucursales WHERE id = 1").Rows(0)(0))
            Assert.Equal("0614-201090-101-1", d("nit"))

            ' A 400x100 picture becomes a JPEG of at most 200 px in datosgenerales.logo.
            Dim png As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "logo_" & Guid.NewGuid.ToString("N"))).FullName, "logo.png")
            Using b As New Bitmap(400, 100)
                b.Save(png, Imaging.ImageFormat.Png)
            End Using
            Responder(Sub() Invocar(f.tlogo, "OnClick", EventArgs.Empty), png, "")
            Using ms As New MemoryStream(CType(PruebaBase.Sql("SELECT logo FROM datosgenerales").Rows(0)(0), Byte()))
                Using logo As Image = Image.FromStream(ms)
                    Assert.Equal(200, logo.Width)
                    Assert.Equal(50, logo.Height)
                End Using
            End Using
            Directory.Delete(Path.GetDirectoryName(png), True)
        Finally
            f.Close()
            PruebaBase.Ejecutar("UPDATE datosgenerales SET actividad_codigo = '" & original("actividad_codigo").ToString & "', actividad = '" & original("actividad").ToString & "', telefono = '" & original("telefono").ToString &
                                "', municipio = '" & original("municipio").ToString & "', municipio_codigo = '" & original("municipio_codigo").ToString & "', logo = 0x" & BitConverter.ToString(CType(original("logo"), Byte())).Replace("-", ""))
            PruebaBase.Ejecutar("UPDATE sucursales SET telefono = '" & original("telefono").ToString & "' WHERE id = 1")
        End Try
    End Sub

    <Fact>
    Public Sub Menu_LogoVacio_AvisaSinImagen()
        Dim menu As f_menu = Sesion()
        Dim logo As Byte() = CType(PruebaBase.Sql("SELECT logo FROM datosgenerales").Rows(0)(0), Byte())
        PruebaBase.Ejecutar("UPDATE datosgenerales SET logo = ''")
        Try
            Dim cargar = GetType(f_menu).GetMethod("CargarImagenDesdeProductos", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Assert.Equal({"No se encontró una imagen en el registro."}, Responder(Sub() cargar.Invoke(menu, Nothing)))
        Finally
            PruebaBase.Ejecutar("UPDATE datosgenerales SET logo = 0x" & BitConverter.ToString(logo).Replace("-", ""))
        End Try
    End Sub

    <Fact>
    Public Sub ModoOperacion_ConContrasenaDeAdministrador_LimpiaLasTablasYPasaAProduccion()
        Dim menu As f_menu = Sesion()
        PruebaBase.Ejecutar("INSERT INTO ord_grupos (nombre) VALUES ('GRUPO PRUEBA')")
        menu.DatosGeneralesToolStripMenuItem.PerformClick()
        DTE_Pro.My.MyProject.Forms.f_datosgenerales.bmodo.PerformClick()
        Dim f As f_modo_operacion = DTE_Pro.My.MyProject.Forms.f_modo_operacion
        Try
            Assert.Equal(15, f.clbTablas.CheckedItems.Count)
            f.bdesmarcartodo.PerformClick()
            f.clbTablas.SetItemChecked(f.clbTablas.Items.Cast(Of Object).ToList.FindIndex(Function(i) i.ToString.StartsWith("ord_grupos (")), True)
            f.tclave.Text = "mala"
            Assert.Equal({"Contraseña incorrecta o el usuario no tiene rol ADMINISTRADOR."}, Responder(Sub() f.baceptar.PerformClick()).ToArray)
            Assert.Equal("00", PruebaBase.Sql("SELECT ambiente FROM datosgenerales").Rows(0)(0))

            f.tclave.Text = "admin"
            Responder(Sub() f.baceptar.PerformClick(), "si", "")
            Assert.Equal(0, CInt(PruebaBase.Sql("SELECT COUNT(*) FROM ord_grupos").Rows(0)(0)))
            Assert.Equal("01", PruebaBase.Sql("SELECT ambiente FROM datosgenerales").Rows(0)(0))
            Assert.False(DTE_Pro.My.MyProject.Forms.f_datosgenerales.Visible)
        Finally
            f.Close()
            PruebaBase.Ejecutar("UPDATE datosgenerales SET ambiente = '00'")
        End Try
    End Sub

    <Fact>
    Public Sub ConfiguracionGeneral_GuardarConservaPOS58()
        Dim menu As f_menu = Sesion()
        Dim antes As String = PruebaBase.Sql("SELECT valor FROM configuraciones WHERE id = 9").Rows(0)(0).ToString
        PruebaBase.Ejecutar("UPDATE configuraciones SET valor = 'si' WHERE id = 9")
        Try
            menu.FacturacionToolStripMenuItem.PerformClick()
            Responder(Sub() DTE_Pro.My.MyProject.Forms.f_configuracion_facturacion.bguardarcambios.PerformClick(), "no")
            Assert.Equal("si", PruebaBase.Sql("SELECT valor FROM configuraciones WHERE id = 9").Rows(0)(0))
        Finally
            PruebaBase.Ejecutar("UPDATE configuraciones SET valor = '" & antes & "' WHERE id = 9")
        End Try
    End Sub

    <Fact>
    Public Sub ConfiguracionGeneral_GuardaLosValores_YSucursalesAgregaYEdita()
        Dim menu As f_menu = Sesion()
        PruebaBase.Ejecutar("UPDATE configuraciones SET valor = 'no' WHERE id = 7")
        Dim antes As DataTable = PruebaBase.Sql("SELECT id, valor FROM configuraciones")
        menu.FacturacionToolStripMenuItem.PerformClick()
        Dim f As f_configuracion_facturacion = DTE_Pro.My.MyProject.Forms.f_configuracion_facturacion
        Try
            Assert.False(f.tmodorestaurante.Checked)
            f.tmodorestaurante.Checked = True
            f.tpropina.Text = "10"
            Responder(Sub() f.bguardarcambios.PerformClick(), "no")
            Assert.Equal("si", PruebaBase.Sql("SELECT valor FROM configuraciones WHERE id = 7").Rows(0)(0))
            Assert.Equal("10", PruebaBase.Sql("SELECT valor FROM configuraciones WHERE id = 10").Rows(0)(0))
            Assert.Equal(11, PruebaBase.Sql("SELECT * FROM configuraciones").Rows.Count)
        Finally
            For Each r As DataRow In antes.Rows
                PruebaBase.Ejecutar("UPDATE configuraciones SET valor = '" & r("valor").ToString & "' WHERE id = " & r("id").ToString)
            Next
        End Try

        PruebaBase.Ejecutar("DELETE FROM sucursales WHERE nombre <> 'SUC1'")
        menu.FacturacionToolStripMenuItem.PerformClick()
        DTE_Pro.My.MyProject.Forms.f_configuracion_facturacion.badministradordesucursales.PerformClick()
        Dim s As f_administradordesucursales = DTE_Pro.My.MyProject.Forms.f_administradordesucursales
        Try
            s.bagregar.PerformClick()
            Dim nueva As DataGridViewRow = s.ddatos.Rows(s.ddatos.Rows.Count - 1)
            Assert.Equal("SUC2", nueva.Cells("nombre").Value)
            nueva.Cells("cod_establecimiento").Value = "M002"
            nueva.Cells("cod_puntodeventa").Value = "P002"
            nueva.Cells("aliassucursalventa").Value = "Sucursal Norte"
            s.ddatos.Rows(0).Cells("telefono").Value = "2222-3333"
            Responder(Sub() s.bguardar.PerformClick())
            Dim suc As DataTable = PruebaBase.Sql("SELECT * FROM sucursales ORDER BY nombre")
            Assert.Equal(2, suc.Rows.Count)
            Assert.Equal("e2", suc.Rows(1)("asignacion"))
            Assert.Equal("M002", suc.Rows(1)("cod_establecimiento"))
            Assert.Equal("Sucursal Norte", suc.Rows(1)("aliassucursal"))
            Assert.Equal("2222-3333", suc.Rows(0)("telefono"))
        Finally
            s.Close()
            PruebaBase.Ejecutar("UPDATE sucursales SET telefono = (SELECT telefono FROM datosgenerales LIMIT 1) WHERE id = 1")
        End Try
    End Sub

    <Fact>
    Public Sub Correlativos_SoloConContrasenaDeAdministrador_GuardaElContador()
        Dim menu As f_menu = Sesion()
        Dim fila As DataRow = PruebaBase.Sql("SELECT id, suc1 FROM `cat-002` WHERE uso = 'x' ORDER BY id").Rows(0)
        Assert.Equal({"Ingrese contraseña de administrador:", "Contraseña incorrecta o no tiene permisos de administrador."}, Responder(Sub() menu.CorrelativosToolStripMenuItem.PerformClick(), "mala\", "").ToArray)
        Assert.False(DTE_Pro.My.MyProject.Forms.bcorrelativos.Visible)

        Responder(Sub() menu.CorrelativosToolStripMenuItem.PerformClick(), "admin")
        Dim f As bcorrelativos = DTE_Pro.My.MyProject.Forms.bcorrelativos
        Try
            Assert.True(f.Visible)
            Dim grid As DataGridView = f.Controls.OfType(Of DataGridView).First
            Assert.Equal(PruebaBase.Sql("SELECT * FROM `cat-002` WHERE uso = 'x'").Rows.Count, grid.Rows.Count)
            grid.Rows(0).Cells("suc1").Value = CInt(fila("suc1")) + 25
            Dim guardar As Button = f.Controls.OfType(Of Panel).SelectMany(Function(p) p.Controls.OfType(Of Button)).First
            Assert.Equal({"Cambios guardados correctamente. Registros actualizados: 1"}, Responder(Sub() guardar.PerformClick()).ToArray)
            Assert.Equal(CInt(fila("suc1")) + 25, CInt(PruebaBase.Sql("SELECT suc1 FROM `cat-002` WHERE id = " & fila("id").ToString).Rows(0)(0)))
        Finally
            f.Close()
            PruebaBase.Ejecutar("UPDATE `cat-002` SET suc1 = " & fila("suc1").ToString & " WHERE id = " & fila("id").ToString)
        End Try
    End Sub

    <Fact>
    Public Sub AutorDelSistema_SeAbreDesdeElMenu()
        Dim menu As f_menu = Sesion()
        menu.bautordelsistema.PerformClick()
        Dim f As f_autordelsistema = DTE_Pro.My.MyProject.Forms.f_autordelsistema
        Assert.True(f.Visible)
        Assert.NotEmpty(f.Controls.Cast(Of Control))
        f.Close()
    End Sub
End Class
