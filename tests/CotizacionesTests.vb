Imports DTE_Pro

''' <summary>Quotations: f_cotizaciones, its customer look-up and f_cotizaciones_consulta, with items added from the main screen.</summary>
Public Class CotizacionesTests

    Private Shared Function Correlativo() As Integer
        Return CInt(PruebaBase.Sql("SELECT numero FROM correlativos WHERE descripcion = 'cotizacion'").Rows(0)(0))
    End Function

    ''' <summary>Adds a product to the quotation in progress from the main screen (grid column 26).</summary>
    Private Shared Sub AgregarDesdeElMenu(menu As f_menu, codigo As String, cantidad As String)
        menu.tbuscar.Text = codigo
        Responder(Sub() menu.bbuscar.PerformClick())
        Celda(menu.ddatos, 0, 26)
        Dim item As f_itempersonalizado = DTE_Pro.My.MyProject.Forms.f_itempersonalizado
        item.tcantidad.Text = cantidad
        item.bagregar.PerformClick()
    End Sub

    ''' <summary>A saved quotation with one line of COT-1 for the customer, without printing.</summary>
    Private Shared Function Guardada(menu As f_menu, cliente As String) As Integer
        AgregarDesdeElMenu(menu, "COT-1", "1")
        menu.bvercotizacion.PerformClick()
        Dim f As f_cotizaciones = DTE_Pro.My.MyProject.Forms.f_cotizaciones
        f.tnombrecliente.Text = cliente
        f.tcondicion.Text = "CONTADO"
        Responder(Sub() f.bguardar.PerformClick(), "", "no")
        Return Correlativo()
    End Function

    Private Shared Sub Datos()
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo IN ('COT-1','COT-2')")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, costo, p1, p2, p3, proveedor) VALUES ('COT-1','ACEITE COTIZADO',1.25,2.5,2.25,2,''),('COT-2','FILTRO COTIZADO',3,5,4.5,4,'')")
        PruebaBase.Ejecutar("DELETE FROM cotizaciones_detalle WHERE idoperacion = 0")
    End Sub

    <Fact>
    Public Sub DesdeElMenu_ElItemQuedaEnBorrador_YElAvisoLoMuestra_CotizacionLoAbre()
        Dim menu As f_menu = Sesion()
        Datos()
        DTE_Pro.My.MyProject.Forms.f_cotizaciones.Close()
        AgregarDesdeElMenu(menu, "COT-1", "4")
        Dim borrador As DataTable = PruebaBase.Sql("SELECT * FROM cotizaciones_detalle WHERE idoperacion = 0")
        Assert.Equal(1, borrador.Rows.Count)
        Assert.Equal("COT-1", borrador.Rows(0)("codigo"))
        Assert.Equal(10.0F, CSng(borrador.Rows(0)("monto")))
        Assert.Equal(5.0F, CSng(borrador.Rows(0)("montocosto")))
        Assert.True(menu.gcotizacion.Visible)
        Assert.Equal("COTIZACION" & vbNewLine & "ITEM : 4" & vbNewLine & "TOTAL : 10", menu.lcotizacion.Text)

        menu.CotizacionesToolStripMenuItem.PerformClick()
        Dim f As f_cotizaciones = DTE_Pro.My.MyProject.Forms.f_cotizaciones
        Assert.Equal(1, f.ddatos.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal("10.00", f.ttotal.Text)
        f.bnuevo.PerformClick()
        Assert.Equal(0, PruebaBase.Sql("SELECT * FROM cotizaciones_detalle WHERE idoperacion = 0").Rows.Count)
        Assert.False(menu.gcotizacion.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Cotizacion_ConClienteBuscado_SeGuardaUnaVez_SeCargaYSeActualiza()
        Dim menu As f_menu = Sesion()
        Datos()
        PruebaBase.Ejecutar("DELETE FROM clientes WHERE nombre = 'CLIENTE COTIZA'")
        PruebaBase.Ejecutar("INSERT INTO clientes (nombre, dui, tipo) VALUES ('CLIENTE COTIZA','09876543-2','CLIENTE')")
        Dim idcliente As String = PruebaBase.Sql("SELECT id FROM clientes WHERE nombre = 'CLIENTE COTIZA'").Rows(0)(0).ToString
        AgregarDesdeElMenu(menu, "COT-1", "2")
        AgregarDesdeElMenu(menu, "COT-2", "1")
        menu.bvercotizacion.PerformClick()
        Dim f As f_cotizaciones = DTE_Pro.My.MyProject.Forms.f_cotizaciones
        Try
            ' Without a customer it can't be saved.
            f.tcondicion.Text = "CONTADO"
            Assert.False(f.bguardar.Enabled)

            f.bbuscarclientes.PerformClick()
            Dim buscar As f_clientes_consultarapida = DTE_Pro.My.MyProject.Forms.f_clientes_consultarapida
            buscar.tbuscar.Text = "09876543"
            buscar.bbuscar.PerformClick()
            Assert.Equal(1, buscar.ddatos.Rows.Count)
            Celda(buscar.ddatos, 0, 17)
            Assert.Equal("CLIENTE COTIZA", f.tnombrecliente.Text)
            Assert.Equal(idcliente, f.tidcliente.Text)

            Dim antes As Integer = Correlativo()
            Dim avisos = Responder(Sub() f.bguardar.PerformClick(), "", "no")
            Assert.Equal({"✅ Guardado exitosamente.", "¿Desea imprimir el documento?"}, avisos.ToArray)
            Dim id As Integer = antes + 1
            Assert.Equal(id, Correlativo())
            Dim filas As DataTable = PruebaBase.Sql("SELECT * FROM cotizaciones_detalle WHERE idoperacion = " & id & " ORDER BY codigo")
            Assert.Equal(2, filas.Rows.Count)
            Assert.Equal("CLIENTE COTIZA", filas.Rows(0)("nombre"))
            Assert.Equal(idcliente, filas.Rows(0)("idcliente"))
            Assert.Equal(10.0F, CSng(filas.Rows(0)("totalapagar")))
            Assert.Equal(0, PruebaBase.Sql("SELECT * FROM cotizaciones_detalle WHERE idoperacion = 0").Rows.Count)
            Assert.Equal("", f.tidoperacion.Text)

            ' Loaded by its number, changed and saved again: the same number, no new correlative.
            f.tidoperacion.Text = id.ToString
            Assert.Equal("CLIENTE COTIZA", f.tnombrecliente.Text)
            Assert.Equal(2, f.ddatos.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            f.ddatos.Rows(0).Cells(0).Value = 3
            f.sumar()
            Assert.Equal("12.50", f.ttotal.Text)
            avisos = Responder(Sub() f.bguardar.PerformClick(), "si", "", "no")
            Assert.Equal("✅ Cotización actualizada exitosamente.", avisos(1))
            Assert.Equal(id, Correlativo())
            Assert.Equal(12.5F, CSng(PruebaBase.Sql("SELECT SUM(monto) FROM cotizaciones_detalle WHERE idoperacion = " & id).Rows(0)(0)))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Cotizacion_CostosConContrasenaDeAdministrador_YSeImprime()
        Dim menu As f_menu = Sesion()
        Datos()
        AgregarDesdeElMenu(menu, "COT-2", "2")
        menu.bvercotizacion.PerformClick()
        Dim f As f_cotizaciones = DTE_Pro.My.MyProject.Forms.f_cotizaciones
        Try
            Assert.Equal({"🔐 Ingrese contraseña de administrador:", "❌ Contraseña incorrecta o no tiene permisos"}, Responder(Sub() f.bvercostos.PerformClick(), "otra").ToArray)
            Assert.False(f.ddatos.Columns(6).Visible)
            Responder(Sub() f.bvercostos.PerformClick(), "admin")
            Assert.True(f.ddatos.Columns(6).Visible)
            Assert.Equal("6.00", f.tcostos.Text)
            Assert.Equal("4.00", f.tutilidad.Text)

            ' Printed as a ticket on the default printer, then as the report once it is saved.
            Responder(Sub() f.bimprimir.PerformClick(), "si")
            f.tnombrecliente.Text = "CLIENTE IMPRIME"
            f.tcondicion.Text = "CREDITO"
            Responder(Sub() f.bguardar.PerformClick(), "", "si", "no")
            Dim id As Integer = Correlativo()
            Dim reporte As f_rcotizaciones = DTE_Pro.My.MyProject.Forms.f_rcotizaciones
            Assert.True(reporte.Visible)
            Assert.Equal(id, reporte.idoperacion)
            Assert.Equal(1, reporte.dteproDataSet.cotizaciones_detalle.Rows.Count)
            reporte.Close()
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Consulta_ArbolDeEstados_FiltraAbreImprimeYBorraConContrasena()
        Dim menu As f_menu = Sesion()
        Datos()
        Dim id As Integer = Guardada(menu, "CLIENTE CONSULTA")
        Dim f As f_cotizaciones = DTE_Pro.My.MyProject.Forms.f_cotizaciones
        f.bbuscarcotizacion.PerformClick()
        Dim c As f_cotizaciones_consulta = DTE_Pro.My.MyProject.Forms.f_cotizaciones_consulta
        Try
            Dim pendientes As Integer = CInt(PruebaBase.Sql("SELECT COUNT(DISTINCT idoperacion) FROM cotizaciones_detalle WHERE estado = 'PENDIENTE' AND totalapagar > 0").Rows(0)(0))
            Assert.Equal(4, c.AdvTree1.Nodes.Count)
            Dim nodo = CType(c.AdvTree1.Nodes(0), DevComponents.AdvTree.Node)
            Assert.Equal("PENDIENTE (" & pendientes & ")", nodo.Text)
            Invocar(c.AdvTree1, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(nodo, MouseButtons.Left, 1, 0, 0))
            Assert.Equal(pendientes, c.ddatos.Rows.Count)

            c.tbuscar.Text = "CLIENTE CONSULTA"
            c.bbuscar.PerformClick()
            Assert.Equal(1, c.ddatos.Rows.Count)
            Assert.Equal(id.ToString, c.ddatos.Rows(0).Cells(13).Value.ToString)

            Celda(c.ddatos, 0, 16)
            Dim reporte As f_rcotizaciones = DTE_Pro.My.MyProject.Forms.f_rcotizaciones
            Assert.Equal(id, reporte.idoperacion)
            reporte.Close()

            ' Delete: a wrong password keeps it, the admin's removes it.
            Dim avisos = Responder(Sub() Celda(c.ddatos, 0, 18), "si", "mala", "")
            Assert.Equal("❌ Contraseña incorrecta o sin permisos de administrador.", avisos(2))
            Assert.Equal(1, PruebaBase.Sql("SELECT COUNT(*) FROM cotizaciones_detalle WHERE idoperacion = " & id).Rows(0)(0))

            ' Open: the consultation closes and the quotation is loaded.
            Celda(c.ddatos, 0, 15)
            Assert.Equal(id.ToString, f.tidoperacion.Text)
            Assert.Equal("CLIENTE CONSULTA", f.tnombrecliente.Text)

            f.bbuscarcotizacion.PerformClick()
            c = DTE_Pro.My.MyProject.Forms.f_cotizaciones_consulta
            c.tbuscar.Text = "CLIENTE CONSULTA"
            c.bbuscar.PerformClick()
            Responder(Sub() Celda(c.ddatos, 0, 18), "si", "admin", "")
            Assert.Equal(0, PruebaBase.Sql("SELECT COUNT(*) FROM cotizaciones_detalle WHERE idoperacion = " & id).Rows(0)(0))
            Assert.Equal("PENDIENTE (" & (pendientes - 1) & ")", c.AdvTree1.Nodes(0).Text)
        Finally
            c.Close()
            f.Close()
        End Try
    End Sub
End Class
