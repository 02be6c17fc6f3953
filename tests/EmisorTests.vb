Imports Newtonsoft.Json.Linq
Imports DTE_Pro

''' <summary>
''' emisordte, the "Emisor de DTE" screen, driven through its default instance as the other forms and
''' its own handlers use it: items by code (what Enter on tcodigodebarras runs), sumar, validar and
''' guardar after the payment dialog.
''' </summary>
Public Class EmisorTests

    Private Shared Function Dinero(o As Object) As Decimal
        Return Math.Round(Convert.ToDecimal(o), 2)
    End Function

    ''' <summary>The session as f_login leaves it, and a fresh emisordte shown on it.</summary>
    Private Shared Function Abrir() As emisordte
        PruebaBase.Preparar()
        Dim menu As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
        menu.tsucursal.Text = "SUC1"
        menu.tusuario.Text = "admin"
        menu.conf_1 = "no"
        menu.atributo_producto = "no"
        Dim f As emisordte = DTE_Pro.My.MyProject.Forms.emisordte
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Venta_DeDosProductosAUnCliente_GuardaDocumentoKardexYCorrelativos()
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo IN ('EMI-A','EMI-B')")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, costo, p1, p2, p3, tipodeventa) VALUES ('EMI-A','ACEITE 20W50',1.50,2.26,2.10,2.00,'AFECTAS'),('EMI-B','FILTRO DE AIRE',0.80,1.13,1.10,1.00,'AFECTAS')")
        PruebaBase.Ejecutar("INSERT INTO caja (fechainicio, fechainicio_count, nombre, contrasena, sucursal, apertura, estado) VALUES ('1/1/2025', 366, 'CAJA EMI', '1234', 'SUC1', 20, 'ACTIVA')")
        Dim idcaja As Integer = CInt(PruebaBase.Sql("SELECT MAX(id) FROM caja").Rows(0)(0))
        PruebaBase.Ejecutar("INSERT INTO clientes (nombre, dui, nit, depto, depto_codigo, ciudad, ciudad_codigo, direccion, telefono, correo, nrc, codigo_actividad, actividad, tipo) VALUES ('JUAN PEREZ','01234567-8','','SAN SALVADOR','06','SAN SALVADOR','14','COL. ESCALON','7777-0000','juan@correo.local','','','','CLIENTE')")
        Dim idcliente As Integer = CInt(PruebaBase.Sql("SELECT MAX(id) FROM clientes").Rows(0)(0))
        Dim operacion As Integer = CInt(PruebaBase.Sql("SELECT numero FROM correlativos WHERE descripcion = 'operacion'").Rows(0)(0))
        Dim contador As Integer = CInt(PruebaBase.Sql("SELECT suc1 FROM `cat-002` WHERE codigo = '01'").Rows(0)(0))

        Dim f As emisordte = Abrir()
        Try
            ' As f_caja_selector and f_registrohumano leave them.
            f.idcaja = idcaja
            f.caja = "CAJA EMI"
            f.idcliente = idcliente
            f.tnombrecliente.Text = "JUAN PEREZ"
            f.tdui.Text = "01234567-8"
            f.tdepartamento.Text = "SAN SALVADOR"
            f.tdepto_codigo.Text = "06"
            f.tmunicipio.Text = "SAN SALVADOR"
            f.tmunicipio_codigo.Text = "14"
            f.tdireccion.Text = "COL. ESCALON"
            f.tcorreo.Text = "juan@correo.local"
            Assert.Equal("01", f.tipodte())

            f.agregarproducto("EMI-A")
            f.agregarproducto("EMI-A")
            f.agregarproducto("EMI-B")
            Assert.Equal(2, f.ddatos.Rows.Count)
            Assert.Equal(2D, Convert.ToDecimal(f.ddatos.Rows(0).Cells(1).Value))

            ' 2 × 2.26 + 1.13 = 5.65 with its IVA 0.65; paid in cash with 10.00, change 4.35.
            f.fp_efectivo = 5.65D
            f.vuelto = 4.35D
            Assert.Equal("", f.validar())
            Dim id As Integer = f.guardar()

            Assert.Equal(operacion + 1, id)
            Dim doc As DataTable = PruebaBase.Sql("SELECT * FROM documentosemitidos WHERE idoperacion = " & id)
            Assert.Equal(1, doc.Rows.Count)
            Dim r As DataRow = doc.Rows(0)
            Dim control As String = "DTE-01-M001P001-" & (contador + 1).ToString("000000000000000")
            Assert.Equal(control, r("numerodecontrol"))
            Assert.Equal(control, f.dte_numeroControl)
            Assert.Equal("Factura", r("tipodocumento"))
            Assert.Equal("01", r("tipodocumento_codigo"))
            Assert.Equal("JUAN PEREZ", r("cliente"))
            Assert.Equal(idcliente.ToString, r("cliente_id"))
            Assert.Equal(2, CInt(r("cantidaditem")))
            Assert.Equal(5.65D, Dinero(r("ventas_afectas")))
            Assert.Equal(0.65D, Dinero(r("iva")))
            Assert.Equal(5.65D, Dinero(r("totalapagar")))
            Assert.Equal(5.65D, Dinero(r("fp_efectivo")))
            Assert.Equal(4.35D, Dinero(r("vuelto")))
            Assert.Equal("VENTA", r("metodo"))
            Assert.Equal("CAJA EMI", r("caja"))
            Assert.Equal(idcaja, CInt(r("idcaja")))
            Assert.Equal("PENDIENTE", r("estado"))
            Assert.Equal("CINCO DOLARES CON SESENTA Y CINCO CENTAVOS", r("valorenletras"))

            ' The unsigned DTE stored for the transmission.
            Dim json As JObject = JObject.Parse(r("json_enviado").ToString)
            Assert.Equal(control, json("identificacion")("numeroControl").ToString)
            Assert.Equal(r("codigogeneracion").ToString, json("identificacion")("codigoGeneracion").ToString)
            Assert.Equal("13", json("receptor")("tipoDocumento").ToString)
            Assert.Equal(2, CType(json("cuerpoDocumento"), JArray).Count)
            Assert.Equal(5.65D, CDec(json("resumen")("totalPagar")))
            Assert.Equal(0.65D, CDec(json("resumen")("totalIva")))

            ' One stock movement per item, out of the session's branch.
            Dim kardex As DataTable = PruebaBase.Sql("SELECT codigo, cantidad, monto, tipoinventario, desde, metodo FROM kardex WHERE idoperacion = " & id & " ORDER BY codigo")
            Assert.Equal(2, kardex.Rows.Count)
            Assert.Equal("EMI-A", kardex.Rows(0)("codigo"))
            Assert.Equal(2D, Dinero(kardex.Rows(0)("cantidad")))
            Assert.Equal(4.52D, Dinero(kardex.Rows(0)("monto")))
            Assert.Equal(1.13D, Dinero(kardex.Rows(1)("monto")))
            Assert.Equal("SALIDA", kardex.Rows(0)("tipoinventario"))
            Assert.Equal("SUC1", kardex.Rows(0)("desde"))

            ' Both counters advanced.
            Assert.Equal(id, CInt(PruebaBase.Sql("SELECT numero FROM correlativos WHERE descripcion = 'operacion'").Rows(0)(0)))
            Assert.Equal(contador + 1, CInt(PruebaBase.Sql("SELECT suc1 FROM `cat-002` WHERE codigo = '01'").Rows(0)(0)))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Sumar_GridMixto_SeparaGravadoExentoYNoSujeto()
        Dim f As emisordte = Abrir()
        Try
            ' Rows as f_itempersonalizado (7 values) and f_mesasadmin (6 values) add them.
            f.ddatos.Rows.Add("X1", 2, "GRAVADO", 1.13, 0, "AFECTAS", "NO")
            f.ddatos.Rows.Add("X2", 3, "EXENTO", 2.0, 0, "EXENTAS", "NO")
            f.ddatos.Rows.Add("X3", 1, "NO SUJETO", 0.5, 0, "NO SUJETAS")
            f.sumar()
            Assert.Equal(2.26D, f.ventas_afectas)
            Assert.Equal(6D, f.ventas_exentas)
            Assert.Equal(0.5D, f.ventas_nosujetas)
            Assert.Equal(0.26D, f.iva)
            Assert.Equal(8.76D, f.totalapagar)
            Assert.Equal(6D, Convert.ToDecimal(f.ddatos.Rows(1).Cells(4).Value))
            Assert.Equal("TOTAL : $ " & 8.76D.ToString("n2"), f.ttotal.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Validar_SinProductos_RechazaElDocumento()
        Dim f As emisordte = Abrir()
        Try
            f.idcaja = 1
            Assert.Equal("Agregue al menos un producto al documento.", f.validar())
        Finally
            f.Close()
        End Try
    End Sub

End Class
