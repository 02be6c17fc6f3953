Imports DTE_Pro

''' <summary>
''' POS: f_cliente_abm_pos (the customer dialog of f_buscar_cliente_pos) and pos_venta, driven
''' through their own handlers.
''' </summary>
Public Class PosTests

    Private Shared Function Dinero(o As Object) As Decimal
        Return Math.Round(Convert.ToDecimal(o), 2)
    End Function

    ''' <summary>Closes the next message box (MsgBox runs its own modal loop) and returns its title.</summary>
    Private Shared Function AvisoDurante(accion As Action) As String
        Dim texto As String = Nothing
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If frm.Modal AndAlso frm.GetType.Name.Contains("MessageBox") Then
                                       texto = frm.Text
                                       t.Stop()
                                       frm.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        accion()
        t.Stop()
        Return texto
    End Function

    <Fact>
    Public Sub ClienteAbmPos_CreaYEditaElCliente()
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("DELETE FROM clientes WHERE nombre IN ('MARIA LOPEZ POS', 'MARIA LOPEZ DE POS')")

        Dim nuevo As New f_cliente_abm_pos()
        nuevo.ModoEditar = False
        nuevo.Show()
        nuevo.tnombre.Text = "maria lopez pos"
        nuevo.tdui.Text = "04567890-1"
        nuevo.ttelefono.Text = "7000-1111"
        nuevo.bguardar.PerformClick()

        Assert.Equal(DialogResult.OK, nuevo.DialogResult)
        Assert.Equal("MARIA LOPEZ POS", nuevo.nombre)
        Dim fila As DataTable = PruebaBase.Sql("SELECT * FROM clientes WHERE id = " & nuevo.idcliente)
        Assert.Equal("MARIA LOPEZ POS", fila.Rows(0)("nombre"))
        Assert.Equal("04567890-1", fila.Rows(0)("dui"))
        Assert.Equal("7000-1111", fila.Rows(0)("telefono"))
        Assert.Equal("CLIENTE", fila.Rows(0)("tipo"))

        ' Edit, as f_buscar_cliente_pos's EDITAR opens it.
        Dim editar As New f_cliente_abm_pos()
        editar.ModoEditar = True
        editar.idcliente = nuevo.idcliente
        editar.nombre = "MARIA LOPEZ POS"
        editar.dui = "04567890-1"
        editar.nit = ""
        editar.telefono = "7000-1111"
        editar.Show()
        Assert.Equal("7000-1111", editar.ttelefono.Text)
        editar.tnombre.Text = "MARIA LOPEZ DE POS"
        editar.tnit.Text = "0614-010190-101-1"
        editar.bguardar.PerformClick()

        Assert.Equal(DialogResult.OK, editar.DialogResult)
        Assert.Equal("MARIA LOPEZ DE POS", editar.nombre)
        fila = PruebaBase.Sql("SELECT * FROM clientes WHERE id = " & nuevo.idcliente)
        Assert.Equal("MARIA LOPEZ DE POS", fila.Rows(0)("nombre"))
        Assert.Equal("0614-010190-101-1", fila.Rows(0)("nit"))
        Assert.Equal("04567890-1", fila.Rows(0)("dui"))
        Assert.Equal(1, CInt(PruebaBase.Sql("SELECT COUNT(*) FROM clientes WHERE dui = '04567890-1'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ClienteAbmPos_SinNombre_NoGuarda()
        PruebaBase.Preparar()
        Dim antes As Integer = CInt(PruebaBase.Sql("SELECT COUNT(*) FROM clientes").Rows(0)(0))
        Dim f As New f_cliente_abm_pos()
        f.ModoEditar = False
        f.Show()
        Try
            f.tnombre.Text = "   "
            f.tdui.Text = "09999999-9"
            Dim aviso As String = AvisoDurante(Sub() f.bguardar.PerformClick())

            Assert.Equal("Aviso", aviso)
            Assert.NotEqual(DialogResult.OK, f.DialogResult)
            Assert.True(f.Visible)
            Assert.Equal(antes, CInt(PruebaBase.Sql("SELECT COUNT(*) FROM clientes").Rows(0)(0)))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>The session as f_login leaves it, a register of the branch, and pos_venta opened on it.</summary>
    Private Shared Function AbrirPos() As pos_venta
        PruebaBase.Preparar()
        Dim menu As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
        menu.tsucursal.Text = "SUC1"
        menu.tusuario.Text = "admin"
        menu.conf_1 = "no"
        menu.atributo_producto = "no"
        PruebaBase.Ejecutar("INSERT INTO caja (fechainicio, fechainicio_count, nombre, contrasena, sucursal, apertura, estado) VALUES ('1/1/2025', 366, 'CAJA POS', '1234', 'SUC1', 20, 'ACTIVA')")
        Dim f As New pos_venta()
        f.idcaja = CInt(PruebaBase.Sql("SELECT MAX(id) FROM caja").Rows(0)(0))
        f.caja = "CAJA POS"
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub PosVenta_AClienteFinal_GuardaFacturaConSusItems()
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo IN ('POS-A','POS-B')")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, costo, p1, p2, p3, tipodeventa) VALUES ('POS-A','LUBRICANTE POS 1L',1.50,3.39,3.20,3.00,'AFECTAS'),('POS-B','ZZ BUJIA POS',0.80,2.26,2.10,2.00,'AFECTAS')")

        Dim f As pos_venta = AbrirPos()
        Try
            Assert.Equal("CLIENTE FINAL", f.tnombrecliente.Text)
            Assert.Equal("01", f.tipodte())
            ' The whole layout, the total and FACTURAR included, fits in the window.
            Assert.True(f.ClientRectangle.Contains(f.bfacturar.Bounds) AndAlso f.ClientRectangle.Contains(f.ttotal.Bounds))

            ' One product by its code, the other through the search list.
            f.agregarproducto("POS-A")
            f.tcodigodebarras.Text = "BUJIA POS"
            f.bbuscar.PerformClick()
            Assert.True(f.dproductos.Visible)
            Assert.Equal(1, f.dproductos.Rows.Count)
            f.dproductos_CellClick(f.dproductos, New DataGridViewCellEventArgs(0, 0))
            Assert.False(f.dproductos.Visible)
            Assert.Equal(2, f.ddatos.Rows.Count)
            Assert.Equal(5.65D, f.totalapagar)

            f.fp_efectivo = 5.65D
            Assert.Equal("", f.validar())
            Dim id As Integer = f.guardar()

            Dim doc As DataTable = PruebaBase.Sql("SELECT * FROM documentosemitidos WHERE idoperacion = " & id)
            Assert.Equal(1, doc.Rows.Count)
            Assert.Equal("01", doc.Rows(0)("tipodocumento_codigo"))
            Assert.Equal("Factura", doc.Rows(0)("tipodocumento"))
            Assert.Equal("CLIENTE FINAL", doc.Rows(0)("cliente"))
            Assert.Equal("CAJA POS", doc.Rows(0)("caja"))
            Assert.Equal(f.idcaja, CInt(doc.Rows(0)("idcaja")))
            Assert.Equal(5.65D, Dinero(doc.Rows(0)("totalapagar")))
            Dim items As DataTable = PruebaBase.Sql("SELECT codigo, cantidad, monto FROM kardex WHERE idoperacion = " & id & " ORDER BY codigo")
            Assert.Equal(2, items.Rows.Count)
            Assert.Equal("POS-A", items.Rows(0)("codigo"))
            Assert.Equal(3.39D, Dinero(items.Rows(0)("monto")))
            Assert.Equal("POS-B", items.Rows(1)("codigo"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PosVenta_ClienteContribuyente_PasaACreditoFiscalConSusDatos()
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("DELETE FROM clientes WHERE nombre = 'FERRETERIA POS SA'")
        PruebaBase.Ejecutar("INSERT INTO clientes (nombre, dui, nit, nrc, direccion, correo, codigo_actividad, actividad, tipo) VALUES ('Ferreteria POS SA', '', '0614-020202-102-2', '12345-6', 'COL. MEDICA', 'ferre@correo.local', '46632', 'VENTA DE ARTICULOS DE FERRETERIA', 'CLIENTE')")
        Dim id As Integer = CInt(PruebaBase.Sql("SELECT MAX(id) FROM clientes").Rows(0)(0))

        Dim f As pos_venta = AbrirPos()
        Try
            ' As f_buscar_cliente_pos returns it (name in upper case).
            f.clienteelegido("FERRETERIA POS SA", "")
            Assert.Equal(id, f.idcliente)
            Assert.Equal("12345-6", f.tnrc.Text)
            Assert.Equal("ferre@correo.local", f.tcorreo.Text)
            Assert.Equal("03", f.tipodte())

            ' Back to the final consumer: customer data cleared, factura again.
            f.clienteelegido("CLIENTE FINAL", "")
            Assert.Equal(0, f.idcliente)
            Assert.Equal("", f.tnrc.Text)
            Assert.Equal("01", f.tipodte())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PosVenta_SinCajaAbierta_LaPideConSuContrasena()
        PruebaBase.Preparar()
        DTE_Pro.My.MyProject.Forms.f_menu.tsucursal.Text = "SUC1"
        DTE_Pro.My.MyProject.Forms.emisordte.idcaja = 0
        PruebaBase.Ejecutar("INSERT INTO caja (fechainicio, fechainicio_count, nombre, contrasena, sucursal, apertura, estado) VALUES ('1/1/2025', 366, 'CAJA POS CLAVE', '999', 'SUC1', 20, 'ACTIVA')")
        Dim idcaja As Integer = CInt(PruebaBase.Sql("SELECT MAX(id) FROM caja").Rows(0)(0))
        ' Answers f_validaciondecaja as the cashier would: the register and its password.
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each v As f_validaciondecaja In Application.OpenForms.OfType(Of f_validaciondecaja).ToList
                                   t.Stop()
                                   v.tcaja.SelectedIndex = v.tcaja.FindStringExact("CAJA POS CLAVE")
                                   v.tcontraseña.Text = "999"
                                   v.Button1.PerformClick()
                               Next
                           End Sub
        t.Start()
        Dim f As New pos_venta()
        f.Show()
        Try
            For i As Integer = 1 To 40
                Application.DoEvents()
                If f.idcaja > 0 Then Exit For
                Threading.Thread.Sleep(50)
            Next
            t.Stop()
            Assert.Equal(idcaja, f.idcaja)
            Assert.Equal(idcaja & "-CAJA POS CLAVE", f.caja)
            Assert.Contains("CAJA POS CLAVE", f.lcaja.Text)
        Finally
            f.Close()
        End Try
    End Sub

End Class
