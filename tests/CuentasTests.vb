Imports DTE_Pro

''' <summary>CXC &amp; CXP (f_cuentasporcobraryporpagar), its abonos (f_abonos), statement (f_cxc) and 80 mm ticket.</summary>
Public Class CuentasTests
    Inherits Ventanas

    ''' <summary>A customer owing 60.00 on a sale of 100.00 (40.00 paid), an active register with its password.</summary>
    Private Shared Function Cliente(nombre As String, ByRef caja As String) As Integer
        Menu()
        PruebaBase.Ejecutar("INSERT INTO clientes (nombre, tipo) VALUES ('" & nombre & "', 'CLIENTE')")
        Dim id As Integer = CInt(PruebaBase.Sql("SELECT MAX(id) FROM clientes").Rows(0)(0))
        Documento("01", "VENTA", New Date(2024, 4, 2), 100D, idcliente:=id, pagado:=40D)
        PruebaBase.Ejecutar("INSERT INTO caja (fechainicio, fechainicio_count, nombre, contrasena, sucursal, apertura, estado) VALUES ('1/4/2024', 91, 'CAJA " & nombre & "', '4321', 'SUC1', 20, 'ACTIVA')")
        caja = PruebaBase.Sql("SELECT MAX(id) FROM caja").Rows(0)(0).ToString & "-CAJA " & nombre
        Return id
    End Function

    ''' <summary>CUENTAS X COBRAR from the menu, the customer found by name.</summary>
    Private Shared Function Cuentas(nombre As String) As f_cuentasporcobraryporpagar
        Menu().bcuentas.PerformClick()
        Dim f As f_cuentasporcobraryporpagar = DTE_Pro.My.MyProject.Forms.f_cuentasporcobraryporpagar
        f.bcxc.PerformClick()
        f.tbuscar.Text = nombre
        f.bbuscar.PerformClick()
        Return f
    End Function

    ''' <summary>ABONAR: f_abonos with the balance, an amount in cash, the register and its password; the receipt printed or not (ticket).</summary>
    Private Shared Function Abonar(f As f_cuentasporcobraryporpagar, caja As String, monto As String, boton As String, clave As String, Optional ticket As DialogResult = DialogResult.Yes) As List(Of String)
        Clic(f.ddatos, 7, 0)
        Dim a As f_abonos = DTE_Pro.My.MyProject.Forms.f_abonos
        a.tdocumentoreferencia.Text = "REC D'ARCY-" & monto
        a.tefectivo.Text = monto
        a.tcaja.SelectedItem = caja
        Dim b As Button = If(boton = "abono", a.babonar, a.bdebitar)
        Return Responder(Sub() b.PerformClick(), clave, ticket, DialogResult.OK, DialogResult.OK)
    End Function

    Private Shared Function Saldo(id As Integer) As Decimal
        Return Math.Round(CDec(PruebaBase.Sql("SELECT saldo FROM clientes WHERE id = " & id).Rows(0)(0)), 2)
    End Function

    <Fact>
    Public Sub Abono_ConLaClaveDeLaCaja_ImprimeElReciboYBajaElSaldo()
        Dim caja As String = Nothing
        Dim id = Cliente("CLIENTE ABONO", caja)
        Dim f = Cuentas("CLIENTE ABONO")
        Try
            Dim antes = Impresos()
            Abonar(f, caja, "25", "abono", "4321")
            Dim r As DataRow = PruebaBase.Sql("SELECT * FROM abonos WHERE idcliente = " & id).Rows(0)
            Assert.Equal("CXC", r("tipo"))
            Assert.Equal(60D, CDec(r("saldo_anterior")))
            Assert.Equal(25D, CDec(r("abono")))
            Assert.Equal(35D, CDec(r("saldo")))
            Assert.Equal(caja, r("caja"))
            Assert.EndsWith("REF.REC D'ARCY-25", CStr(r("doc_referencia")))
            Assert.Equal(35D, Saldo(id))
            Assert.Single(Nuevos(AddressOf Impresos, antes))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Abonar_MuestraElSaldoPendiente()
        Dim caja As String = Nothing
        Cliente("CLIENTE PENDIENTE", caja)
        Dim f = Cuentas("CLIENTE PENDIENTE")
        Try
            Clic(f.ddatos, 7, 0)
            Assert.Equal(60D.ToString("N2"), DTE_Pro.My.MyProject.Forms.f_abonos.tsaldo.Text)
            DTE_Pro.My.MyProject.Forms.f_abonos.Close()
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Debito_SubeElSaldo_YLaClaveErradaNoGuardaNada()
        Dim caja As String = Nothing
        Dim id = Cliente("CLIENTE DEBITO", caja)
        Dim f = Cuentas("CLIENTE DEBITO")
        Try
            Assert.Contains("Contraseña incorrecta", Abonar(f, caja, "10", "debito", "0000").Single)
            Assert.Equal(0, PruebaBase.Sql("SELECT * FROM abonos WHERE idcliente = " & id).Rows.Count)
            DTE_Pro.My.MyProject.Forms.f_abonos.Close()
            Abonar(f, caja, "10", "debito", "4321")
            Dim r As DataRow = PruebaBase.Sql("SELECT * FROM abonos WHERE idcliente = " & id).Rows(0)
            Assert.Equal(-10D, CDec(r("abono")))
            Assert.Equal(70D, CDec(r("saldo")))
            Assert.Equal(70D, Saldo(id))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Abono_SeReimprimeYSeElimina()
        Dim caja As String = Nothing
        Dim id = Cliente("CLIENTE REIMPRIME", caja)
        Dim f = Cuentas("CLIENTE REIMPRIME")
        Try
            Abonar(f, caja, "20", "abono", "4321")
            Clic(f.ddatos, 7, 0)
            Dim a As f_abonos = DTE_Pro.My.MyProject.Forms.f_abonos
            Assert.Equal(1, a.ddatos.Rows.Count)
            Dim antes = Impresos()
            Responder(Sub() Clic(a.ddatos, 10, 0), DialogResult.OK)
            Assert.Single(Nuevos(AddressOf Impresos, antes))
            Responder(Sub() Clic(a.ddatos, 11, 0), DialogResult.Yes)
            Assert.Equal(0, PruebaBase.Sql("SELECT * FROM abonos WHERE idcliente = " & id).Rows.Count)
            Assert.Equal(60D, Saldo(id))
            a.Close()
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub VentaPagadaEnParte_QuedaACredito_TomaDosAbonos_YSuTicketDe80mmLlevaLosSaldosEnOrden()
        Dim m = Menu()
        Dim automatico As String = m.actualizarexistenciasautomatico
        m.actualizarexistenciasautomatico = "no"
        PruebaBase.Ejecutar("INSERT INTO clientes (nombre, tipo) VALUES ('CLIENTE CREDITO', 'CLIENTE')")
        Dim id As Integer = CInt(PruebaBase.Sql("SELECT MAX(id) FROM clientes").Rows(0)(0))
        PruebaBase.Ejecutar("INSERT INTO caja (fechainicio, fechainicio_count, nombre, contrasena, sucursal, apertura, estado) VALUES ('1/4/2024', 91, 'CAJA CREDITO', '4321', 'SUC1', 20, 'ACTIVA')")
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo = 'CRE-1'")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, p1, p2, p3, tipodeventa) VALUES ('CRE-1', 'BATERIA', 40, 40, 40, 'AFECTAS')")
        ' A factura of 40.00 sold today in the Emisor, 10.00 paid in the payment dialog.
        Dim e As emisordte = TransmisionTests.Abrir()
        e.idcaja = CInt(PruebaBase.Sql("SELECT MAX(id) FROM caja").Rows(0)(0))
        e.caja = e.idcaja & "-CAJA CREDITO"
        e.idcliente = id
        e.tnombrecliente.Text = "CLIENTE CREDITO"
        e.agregarproducto("CRE-1")
        Dim pagar As Action(Of Form) = Sub(v)
                                           CType(v, f_formadepagos).tefectivo.Text = "10.00"
                                           CType(v, f_formadepagos).Button4.PerformClick()
                                           If v.DialogResult <> DialogResult.OK Then v.DialogResult = DialogResult.Cancel
                                       End Sub
        Responder(Sub() e.bfacturar.PerformClick(), pagar, DialogResult.No)
        e.Close()
        m.actualizarexistenciasautomatico = automatico
        Dim d As DataRow = PruebaBase.Sql("SELECT condiciondelaoperacion, json_enviado FROM documentosemitidos WHERE cliente_id = '" & id & "'").Rows(0)
        Assert.Equal("CREDITO", d(0))
        Assert.Equal(2, CInt(Newtonsoft.Json.Linq.JObject.Parse(CStr(d(1)))("resumen")("condicionOperacion")))

        Dim f = Cuentas("CLIENTE CREDITO")
        Try
            Assert.Equal(30D, Saldo(id))
            Abonar(f, e.caja, "10", "abono", "4321", DialogResult.No)
            Abonar(f, e.caja, "5", "abono", "4321", DialogResult.No)
            Assert.Equal(15D, Saldo(id))
            ' The sale, then the day's two payments.
            Clic(f.ddatos, 9, 0)
            Assert.Equal({30D, 20D, 15D}, f.datos_ticket.Rows.Cast(Of DataGridViewRow).Select(Function(x) CDec(x.Cells("csaldo").Value)).ToArray)
            f.tdesde.Value = Date.Today
            f.thasta.Value = Date.Today
            Dim antes = Impresos()
            Responder(Sub() f.bimprimirestadodecuenta.PerformClick(), DialogResult.Yes, DialogResult.OK)
            Assert.Single(Nuevos(AddressOf Impresos, antes))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EstadoDeCuenta_ReporteYTicketDe80mmEnElRango()
        Dim caja As String = Nothing
        Dim id = Cliente("CLIENTE ESTADO", caja)
        Dim f = Cuentas("CLIENTE ESTADO")
        Try
            Abonar(f, caja, "15", "abono", "4321")
            Clic(f.ddatos, 8, 0)
            Dim r As f_cxc = DTE_Pro.My.MyProject.Forms.f_cxc
            Assert.True(r.Visible)
            Assert.Equal(1, Filas(r, "documentosemitidos"))
            Assert.Equal(1, Filas(r, "abonos"))
            Assert.Equal("ESTADO DE CUENTA POR CXC DE : CLIENTE ESTADO", PruebaBase.Sql("SELECT encabezadoreportes FROM datosgenerales").Rows(0)(0))
            r.Close()

            Clic(f.ddatos, 9, 0)
            Assert.Equal({"CARGO", "ABONO"}, f.datos_ticket.Rows.Cast(Of DataGridViewRow).Select(Function(x) CStr(x.Cells("ctipo").Value)).ToArray)
            Assert.Equal(45D, CDec(f.datos_ticket.Rows(1).Cells("csaldo").Value))
            f.tdesde.Value = New Date(2024, 4, 1)
            f.thasta.Value = Date.Today
            Dim antes = Impresos()
            Responder(Sub() f.bimprimirestadodecuenta.PerformClick(), DialogResult.Yes, DialogResult.OK)
            Assert.Single(Nuevos(AddressOf Impresos, antes))

            ' CXP lists the suppliers.
            PruebaBase.Ejecutar("INSERT INTO clientes (nombre, tipo) VALUES ('PROVEEDOR ESTADO', 'PROVEEDOR')")
            f.bcxp.PerformClick()
            f.tbuscar.Text = "ESTADO"
            f.bbuscar.PerformClick()
            Assert.Equal("PROVEEDOR ESTADO", f.ddatos.Rows.Cast(Of DataGridViewRow).Single.Cells(1).Value)
        Finally
            f.Close()
        End Try
    End Sub

End Class
