Imports DTE_Pro

''' <summary>Reportes (f_reportes): each report its radio buttons offer, shown by the ReportViewer stand-in with its rows.</summary>
Public Class ReportesTests
    Inherits Ventanas
    Private Shared ReadOnly Dia As New Date(2024, 6, 10)
    Private Shared datos As Boolean = False
    Private Shared dentro, fuera, caja As Integer

    ''' <summary>June 2024: sales 01/03/05 and purchases 03/14 on 10 June, one sale on 20 June (outside 9–11 June), an expense and an abono of a register of SUC1, a customer, a supplier, a product.</summary>
    Private Shared Function Reportes() As f_reportes
        Menu()
        If Not datos Then
            PruebaBase.Ejecutar("INSERT INTO caja (fechainicio, fechainicio_count, nombre, contrasena, sucursal, apertura, estado) VALUES ('9/6/2024', " & FechaCount(Dia) & ", 'CAJA REPORTES', '1', 'SUC1', 25, 'ACTIVA')")
            caja = CInt(PruebaBase.Sql("SELECT MAX(id) FROM caja").Rows(0)(0))
            PruebaBase.Ejecutar("INSERT INTO clientes (nombre, tipo, saldo) VALUES ('PROVEEDOR REPORTES', 'PROVEEDOR', 10), ('CLIENTE REPORTES', 'CLIENTE', 5)")
            Dim proveedor As Integer = CInt(PruebaBase.Sql("SELECT id FROM clientes WHERE nombre = 'PROVEEDOR REPORTES'").Rows(0)(0))
            dentro = Documento("01", "VENTA", Dia, 11.3D)
            fuera = Documento("01", "VENTA", Dia.AddDays(10), 7D)
            Documento("03", "VENTA", Dia, 22.6D)
            Documento("05", "VENTA", Dia, 2.26D)
            Documento("14", "COMPRA", Dia, 10D, idcliente:=proveedor)
            Documento("03", "COMPRA", Dia, 33.9D, idcliente:=proveedor, pagado:=0)
            PruebaBase.Ejecutar("UPDATE documentosemitidos SET idcaja = " & caja & " WHERE fecha_count = " & FechaCount(Dia))
            PruebaBase.Ejecutar("INSERT INTO gastos (fecha, fecha_count, caja, caja_nombre, sucursal, descripcion, referencia, valor) VALUES ('10/6/2024', " & FechaCount(Dia) & ", " & caja & ", 'CAJA REPORTES', 'SUC1', 'LIMPIEZA', 'R-1', 3.5)")
            PruebaBase.Ejecutar("INSERT INTO abonos (tipo, idcliente, nombre, fecha, fecha_count, doc_referencia, saldo_anterior, abono, saldo, caja, sucursal, fp_efectivo) VALUES ('CXC', 1, 'CLIENTE REPORTES', '10/6/2024', " & FechaCount(Dia) & ", 'N. 1', 10, 4, 6, '" & caja & "-CAJA REPORTES', 'SUC1', 4)")
            PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, costo, p1, tipodeventa) VALUES ('ADM-1', 'ACEITE ADM', 2, 5.65, 'AFECTAS')")
            datos = True
        End If
        Menu().breportes.PerformClick()
        Dim f As f_reportes = DTE_Pro.My.MyProject.Forms.f_reportes
        f.tsucursal.SelectedValue = "SUC1"
        Return f
    End Function

    Private Shared Function Vista(nombre As String) As Form
        Return Application.OpenForms.Cast(Of Form).Single(Function(x) x.Name = nombre AndAlso x.Visible)
    End Function

    ''' <summary>The report chosen by its radio button, for 9–11 June, printed with bimprimir: its window shows rows of fuente.</summary>
    <Theory>
    <InlineData("tabonos", "caja", "f_rabonos", "abonos")>
    <InlineData("ttipodeventas", "", "f_tipodeventaxproductos", "kardex")>
    <InlineData("tventasporproductos", "", "f_ventas_kardex", "kardex")>
    <InlineData("tgastos", "", "f_rgastos", "gastos")>
    <InlineData("tgastosxcaja", "caja", "f_rgastos", "gastos")>
    <InlineData("tcxc_saldos", "", "f_rsaldos", "clientes")>
    <InlineData("RadioButton1", "", "f_rsaldos", "clientes")>
    <InlineData("tcxc", "", "f_cxc", "documentosemitidos")>
    <InlineData("tcxp", "", "f_cxc", "documentosemitidos")>
    <InlineData("tcajageneral", "caja", "f_r_caja", "documentosemitidos")>
    <InlineData("tcajaxrango", "caja", "f_r_caja", "gastos")>
    <InlineData("tcajaxrango", "caja", "f_r_caja", "abonos")>
    <InlineData("tinventario", "", "f_rinventarios", "productos")>
    <InlineData("tkardex", "", "f_rkardex", "kardex")>
    <InlineData("r_librodeventascf", "", "f_libroventascf", "documentosemitidos")>
    <InlineData("r_notasdecredito", "", "f_libroventascf", "documentosemitidos")>
    <InlineData("r_librodeventasfactura", "", "f_librodeventas_factura", "documentosemitidos")>
    <InlineData("r_sujetoexcluido", "", "r_librosujetoexcluido", "documentosemitidos")>
    <InlineData("r_vetasxdte", "Factura", "f_ventasxdte", "documentosemitidos")>
    <InlineData("tventas", "", "f_rventas", "documentosemitidos")>
    <InlineData("tcompras", "", "f_rcompras", "documentosemitidos")>
    Public Sub Reporte_MuestraSusFilas(radio As String, filtro As String, ventana As String, fuente As String)
        Dim f = Reportes()
        Try
            CType(f.Controls.Find(radio, True).First, RadioButton).Checked = True
            f.tdesde.Value = Dia.AddDays(-1)
            f.thasta.Value = Dia.AddDays(1)
            If filtro = "caja" Then f.tfiltro.SelectedItem = caja & "-CAJA REPORTES"
            If filtro <> "" AndAlso filtro <> "caja" Then f.tfiltro.SelectedItem = filtro
            Responder(Sub() f.bimprimir.PerformClick(), DialogResult.OK)
            Assert.True(Filas(Vista(ventana), fuente) > 0, ventana & "/" & fuente)
        Finally
            For Each v In Application.OpenForms.Cast(Of Form).Where(Function(x) {ventana, "f_rkardex1", "f_reportes"}.Contains(x.Name)).ToList
                v.Close()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Ventas_ElRangoDeFechasDejaFueraElDocumentoDeOtroDia()
        Dim f = Reportes()
        Try
            f.tventas.Checked = True
            f.tdesde.Value = Dia.AddDays(-1)
            f.thasta.Value = Dia.AddDays(1)
            f.bimprimir.PerformClick()
            Dim r As f_rventas = DTE_Pro.My.MyProject.Forms.f_rventas
            Dim ops = r.dteproDataSet.documentosemitidos.Select(Function(d) d.idoperacion).ToList
            Assert.Contains(dentro, ops)
            Assert.DoesNotContain(fuera, ops)
            r.Close()
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Arqueo_VistaPreviaEImpresion()
        Dim f = Reportes()
        Try
            f.tarqueo.Checked = True
            f.tfiltro.SelectedItem = caja & "-CAJA REPORTES"
            Dim antes = Impresos()
            ' The preview window: its print button, answered Yes, then closed.
            Dim imprimir As Action(Of Form) = Sub(v)
                                                  CType(v, f_vistapreviaarqueo).bVistaPrevia.PerformClick()
                                                  v.Close()
                                              End Sub
            Responder(Sub() f.bimprimir.PerformClick(), imprimir, DialogResult.Yes)
            Dim fila = Function(t As String) Convert.ToString(f.darqueo.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(0).Value) = t).Cells(1).Value)
            Assert.Equal("25.00", fila("SALDO INICIAL "))
            Assert.Equal("3.50", fila("TOTAL GASTOS"))
            Assert.Single(Nuevos(AddressOf Impresos, antes))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Arqueo_SumaLasTransferenciasALosPagos()
        Dim f = Reportes()
        Try
            PruebaBase.Ejecutar("INSERT INTO caja (fechainicio, fechainicio_count, nombre, contrasena, sucursal, apertura, estado) VALUES ('9/6/2024', " & FechaCount(Dia) & ", 'CAJA TRANSFER', '1', 'SUC1', 0, 'ACTIVA')")
            Dim id As Integer = CInt(PruebaBase.Sql("SELECT MAX(id) FROM caja").Rows(0)(0))
            PruebaBase.Ejecutar("INSERT INTO abonos (tipo, idcliente, nombre, fecha, fecha_count, doc_referencia, saldo_anterior, abono, saldo, caja, sucursal, fp_transferencia) VALUES ('CXC', 0, 'CLIENTE REPORTES', '10/6/2024', " & FechaCount(Dia) & ", 'N. 2', 6, 6, 0, '" & id & "-CAJA TRANSFER', 'SUC1', 6)")
            f.tarqueo.Checked = True
            f.tfiltro.SelectedItem = id & "-CAJA TRANSFER"
            f.arqueo()
            Assert.Equal("6.00", f.darqueo.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(0).Value) = "TOTAL PAGOS").Cells(1).Value)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ListasDe80mm_VentasEInventario_SeImprimen()
        Dim f = Reportes()
        Try
            For Each radio In {f.tventas, f.tinventario}
                radio.Checked = True
                f.tdesde.Value = Dia.AddDays(-1)
                f.thasta.Value = Dia.AddDays(1)
                Dim antes = Impresos()
                Responder(Sub() f.bimprimirenticket.PerformClick(), DialogResult.OK)
                Assert.Single(Nuevos(AddressOf Impresos, antes))
            Next
        Finally
            f.Close()
        End Try
    End Sub

End Class
