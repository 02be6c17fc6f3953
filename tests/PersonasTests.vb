Imports DTE_Pro

''' <summary>People (f_registrohumano) and users (f_controldeusuarios), opened from the main menu.</summary>
Public Class PersonasTests

    Private Shared Function Cliente(nombre As String) As DataRow
        Dim t As DataTable = PruebaBase.Sql("SELECT * FROM clientes WHERE nombre = '" & nombre & "'")
        Return If(t.Rows.Count > 0, t.Rows(0), Nothing)
    End Function

    Private Shared Function Abrir() As f_registrohumano
        Dim menu As f_menu = Sesion()
        menu.ToolStripMenuItem2.PerformClick()
        Return DTE_Pro.My.MyProject.Forms.f_registrohumano
    End Function

    <Fact>
    Public Sub RegistroHumano_GuardaConCatalogos_BuscaYEdita()
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("DELETE FROM clientes WHERE nombre IN ('ANA PROVEEDORA','ANA PROVEEDORA SA')")
        Dim f As f_registrohumano = Abrir()
        Try
            f.tproveedor.PerformClick()
            f.tnombrecliente.Text = "ANA PROVEEDORA"
            f.tnit.Text = "0614-010101-101-1"
            f.tnrc.Text = "12345-6"
            f.tdepartamento.Text = "San Salvador"
            f.tmunicipio.Text = "Soyapango"
            f.tfiltroactividad.Text = "lubricantes"
            f.bbuscaractividad.PerformClick()
            f.tpais.Text = "Guatemala"
            Assert.Equal({"Cliente registrado exitosamente"}, Responder(Sub() f.bguardar.PerformClick()).ToArray)
            Dim r As DataRow = Cliente("ANA PROVEEDORA")
            Assert.Equal("PROVEEDOR", r("tipo"))
            Assert.Equal("06", r("depto_codigo"))
            Assert.Equal("Soyapango", r("ciudad"))
            Assert.Equal("17", r("ciudad_codigo"))
            Assert.Equal("46613", r("codigo_actividad"))
            Assert.Equal("GT", r("pais_codigo"))
            Assert.Equal("", f.tnombrecliente.Text)
            PruebaBase.Ejecutar("UPDATE clientes SET observaciones = 'NOTA' WHERE nombre = 'ANA PROVEEDORA'")

            ' Found among the suppliers, loaded and changed.
            f.tbuscar.Text = "12345-6"
            f.tbuscarregistros.PerformClick()
            Assert.Equal(1, f.ddatos.Rows.Count)
            Celda(f.ddatos, 0, 16)
            Assert.Equal("ANA PROVEEDORA", f.tnombrecliente.Text)
            Assert.Equal("Guatemala", f.tpais.Text)
            f.tnombrecliente.Text = "ANA PROVEEDORA SA"
            Responder(Sub() f.bguardar.PerformClick(), "si")
            r = Cliente("ANA PROVEEDORA SA")
            Assert.Equal("0614-010101-101-1", r("nit"))
            Assert.Equal("Soyapango", r("ciudad"))
            Assert.Equal("Guatemala", r("pais"))
            Assert.Equal("GT", r("pais_codigo"))
            Assert.Equal("NOTA", r("observaciones"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RegistroHumano_BorrarPideAdministrador_YNoSiTieneDocumentos()
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("DELETE FROM clientes WHERE nombre LIKE 'BORRA %'")
        PruebaBase.Ejecutar("INSERT INTO clientes (nombre, tipo) VALUES ('BORRA LIBRE','CLIENTE'),('BORRA CON DOC','CLIENTE')")
        Dim conDoc As String = Cliente("BORRA CON DOC")("id").ToString
        PruebaBase.Ejecutar("INSERT INTO documentosemitidos (idoperacion, tipodocumento, cliente, cliente_id, metodo) VALUES (99901, 'Factura', 'BORRA CON DOC', '" & conDoc & "', 'VENTA')")
        Dim f As f_registrohumano = Abrir()
        Try
            f.tcliente.PerformClick()
            f.tbuscar.Text = "BORRA "
            f.tbuscarregistros.PerformClick()
            Assert.Equal(2, f.ddatos.Rows.Count)
            Dim libre As Integer = f.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells(1).Value.ToString = "BORRA LIBRE").Index

            Dim avisos = Responder(Sub() Celda(f.ddatos, libre, 18), "mala", "")
            Assert.Equal("Contraseña incorrecta o el usuario no es administrador.", avisos(1))
            Assert.NotNull(Cliente("BORRA LIBRE"))

            avisos = Responder(Sub() Celda(f.ddatos, f.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells(1).Value.ToString = "BORRA CON DOC").Index, 18), "admin", "si", "")
            Assert.Equal("No puedes eliminarlo, este cliente está ligado a un documento.", avisos(2))
            Assert.NotNull(Cliente("BORRA CON DOC"))

            Responder(Sub() Celda(f.ddatos, libre, 18), "admin", "si", "")
            Assert.Null(Cliente("BORRA LIBRE"))
            Assert.Equal(1, f.ddatos.Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RegistroHumano_EnviaElClienteAlEmisor()
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("DELETE FROM clientes WHERE nombre = 'ENVIA EMISOR'")
        PruebaBase.Ejecutar("INSERT INTO clientes (nombre, dui, depto, depto_codigo, ciudad, ciudad_codigo, tipo, pais, pais_codigo) VALUES ('ENVIA EMISOR','01010101-1','San Salvador','06','Apopa','02','CLIENTE','El Salvador','SV')")
        Dim f As f_registrohumano = Abrir()
        f.tbuscar.Text = "ENVIA EMISOR"
        f.tbuscarregistros.PerformClick()
        Celda(f.ddatos, 0, 17)
        Dim e As emisordte = DTE_Pro.My.MyProject.Forms.emisordte
        Try
            Assert.False(f.Visible)
            Assert.Equal(CInt(Cliente("ENVIA EMISOR")("id")), e.idcliente)
            Assert.Equal("ENVIA EMISOR", e.tnombrecliente.Text)
            Assert.Equal("01010101-1", e.tdui.Text)
            Assert.Equal("02", e.tmunicipio_codigo.Text)
            Assert.Equal("SV", e.tcodigopais.Text)
        Finally
            e.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Usuarios_CreaEditaYBorra()
        Dim menu As f_menu = Sesion()
        PruebaBase.Ejecutar("DELETE FROM usuarios WHERE usuario IN ('cajero1','cajera1')")
        menu.UsuariosToolStripMenuItem.PerformClick()
        Dim f As f_controldeusuarios = DTE_Pro.My.MyProject.Forms.f_controldeusuarios
        Try
            f.tusuario.Text = "cajero1"
            f.tcontrasena.Text = "clave\1"
            f.trol.Text = "VENDEDOR"
            f.tsucursal.Text = "SUC1"
            f.bregistrar.PerformClick()
            Dim u As DataTable = PruebaBase.Sql("SELECT * FROM usuarios WHERE usuario = 'cajero1'")
            Assert.Equal("clave\1", u.Rows(0)("contrasena"))
            Assert.Equal("VENDEDOR", u.Rows(0)("rol"))
            Dim fila As Integer = f.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(1).Value) = "cajero1").Index
            Assert.Equal("●●●●●●●●", f.ddatos.Rows(fila).Cells(2).Value)

            ' Renamed with the mask left: the password stays.
            f.ddatos.Rows(fila).Cells(1).Value = "cajera1"
            Responder(Sub() Celda(f.ddatos, fila, 5), "si", "")
            u = PruebaBase.Sql("SELECT * FROM usuarios WHERE usuario = 'cajera1'")
            Assert.Equal("clave\1", u.Rows(0)("contrasena"))
            ' A new password typed in the cell is saved.
            f.ddatos.Rows(fila).Cells(2).Value = "clave2"
            Responder(Sub() Celda(f.ddatos, fila, 5), "si", "")
            Assert.Equal("clave2", PruebaBase.Sql("SELECT contrasena FROM usuarios WHERE usuario = 'cajera1'").Rows(0)(0))

            Responder(Sub() Celda(f.ddatos, fila, 6), "si")
            Assert.Equal(0, PruebaBase.Sql("SELECT * FROM usuarios WHERE usuario = 'cajera1'").Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub
End Class
