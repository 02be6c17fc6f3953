Imports DTE_Pro

''' <summary>Caja: Administrador de Cajas (f_rcaja) and Ingreso de Gastos (f_gastos), from the menu.</summary>
Public Class CajaTests
    Inherits Ventanas

    <Fact>
    Public Sub Cajas_AbrirListarCambiarYCerrar()
        Menu().AdministradorDeCajasToolStripMenuItem.PerformClick()
        Dim f As f_rcaja = DTE_Pro.My.MyProject.Forms.f_rcaja
        Try
            f.tnombre.Text = "CAJA RCAJA"
            f.tcontrasena.Text = "777"
            f.tapertura.Text = "50"
            f.tsucursal.SelectedValue = "SUC1"
            Responder(Sub() f.bguardar.PerformClick(), DialogResult.OK)
            Dim r As DataRow = PruebaBase.Sql("SELECT * FROM caja WHERE nombre = 'CAJA RCAJA'").Rows(0)
            Assert.Equal("ACTIVA", r("estado"))
            Assert.Equal(50D, CDec(r("apertura")))
            Assert.Equal("SUC1", r("sucursal"))

            f.bactivas.PerformClick()
            Dim fila As DataGridViewRow = f.ddatos.Rows.Cast(Of DataGridViewRow).Single(Function(x) CStr(x.Cells(3).Value) = "CAJA RCAJA")
            Assert.Equal("Activas (" & f.ddatos.Rows.Count & ")", f.bactivas.Text)
            ' Password and state changed in the grid, then ACTUALIZAR.
            fila.Cells(4).Value = "888"
            fila.Cells(12).Value = "CERRADA"
            Responder(Sub() Clic(f.ddatos, 13, fila.Index), DialogResult.OK)
            r = PruebaBase.Sql("SELECT * FROM caja WHERE nombre = 'CAJA RCAJA'").Rows(0)
            Assert.Equal("888", r("contrasena"))
            Assert.Equal("CERRADA", r("estado"))

            f.bcerrada.PerformClick()
            Assert.Contains(f.ddatos.Rows.Cast(Of DataGridViewRow), Function(x) CStr(x.Cells(3).Value) = "CAJA RCAJA")
            f.tdesde.Value = Date.Today.AddDays(-1)
            f.thasta.Value = Date.Today
            f.tbuscar.Text = "RCAJA"
            f.bbuscar.PerformClick()
            Assert.Equal("CAJA RCAJA", f.ddatos.Rows.Cast(Of DataGridViewRow).Single.Cells(3).Value)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Gastos_ConLaClaveDeLaCaja_YBorrarConLaDelAdministrador()
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("INSERT INTO caja (fechainicio, fechainicio_count, nombre, contrasena, sucursal, apertura, estado) VALUES ('1/5/2024', 121, 'CAJA GASTOS', '555', 'SUC1', 20, 'ACTIVA')")
        Menu().IngresoDeGastosToolStripMenuItem.PerformClick()
        Dim f As f_gastos = DTE_Pro.My.MyProject.Forms.f_gastos
        Try
            f.tcaja.Text = "CAJA GASTOS"
            f.tfecha.Value = New Date(2024, 5, 3)
            f.tdescripcion.Text = "PAPELERIA"
            f.treferencia.Text = "F-100"
            f.tvalor.Text = "12.50"
            f.tcontrasena.Text = "000"
            Assert.Equal("La contrasena es invalida", Responder(Sub() f.bguardar.PerformClick(), DialogResult.OK).Single)
            Assert.Equal(0, PruebaBase.Sql("SELECT * FROM gastos WHERE descripcion = 'PAPELERIA'").Rows.Count)
            f.tcontrasena.Text = "555"
            Responder(Sub() f.bguardar.PerformClick(), DialogResult.OK)
            Dim r As DataRow = PruebaBase.Sql("SELECT * FROM gastos WHERE descripcion = 'PAPELERIA'").Rows(0)
            Assert.Equal("CAJA GASTOS", r("caja_nombre"))
            Assert.Equal(12.5D, CDec(r("valor")))
            Assert.Equal(FechaCount(New Date(2024, 5, 3)), CInt(r("fecha_count")))
            Assert.Equal("SUC1", r("sucursal"))

            f.tdesde.Value = New Date(2024, 5, 3)
            f.thasta.Value = New Date(2024, 5, 3)
            f.tsucursalbuscar.SelectedValue = "SUC1"
            f.tbuscar.Text = "PAPELERIA"
            f.bbuscar.PerformClick()
            Assert.Equal(1, f.ddatos.Rows.Count)
            Assert.Equal("Suma : 12.50", f.tsuma.Text)

            f.tcontrasenaadmin.Text = "mala"
            Assert.Equal("Contraseña invalida", Responder(Sub() Clic(f.ddatos, 9, 0)).Single)
            f.tcontrasenaadmin.Text = "admin"
            Responder(Sub() Clic(f.ddatos, 9, 0), DialogResult.Yes)
            Assert.Equal(0, PruebaBase.Sql("SELECT * FROM gastos WHERE descripcion = 'PAPELERIA'").Rows.Count)
            Assert.Equal(0, f.ddatos.Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

End Class
