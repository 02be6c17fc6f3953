Imports System.Reflection
Imports DTE_Pro

''' <summary>
''' What a click does, for the tests of products, quotations, people and configuration: the session
''' opened through f_login, clicks on grid cells and links (their protected On... raisers), and the
''' answers to the modal boxes a handler opens (MsgBox/MessageBox, InputBox).
''' </summary>
Friend Module Clics
    ''' <summary>Shows f_menu and signs in as admin through f_login, as the user does at start.</summary>
    Public Function Sesion() As f_menu
        PruebaBase.Preparar()
        Dim menu As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
        If menu.trol.Text <> "ADMINISTRADOR" OrElse Not menu.Visible Then
            menu.Show()
            Dim login As f_login = DTE_Pro.My.MyProject.Forms.f_login
            login.tusuario.Text = "admin"
            login.tcontrasena.Text = "admin"
            login.bingresar.PerformClick()
        End If
        menu.tlinea.SelectedIndex = 0
        Return menu
    End Function

    Public Sub Invocar(control As Object, metodo As String, args As EventArgs)
        control.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
    End Sub

    ''' <summary>A click on the content of cell (fila, col): the row becomes current, then CellContentClick.</summary>
    Public Sub Celda(grid As DataGridView, fila As Integer, col As Integer)
        grid.CurrentCell = grid.Rows(fila).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        Invocar(grid, "OnCellContentClick", New DataGridViewCellEventArgs(col, fila))
    End Sub

    Public Sub Enlace(link As LinkLabel)
        Invocar(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    ''' <summary>
    ''' Runs accion and answers, in order, each modal box it opens: an InputBox gets the text and OK;
    ''' a file dialog opens the file named; a message box gets No for "no", Yes for "si", OK otherwise.
    ''' Returns the texts of the boxes.
    ''' </summary>
    Public Function Responder(accion As Action, ParamArray respuestas() As String) As List(Of String)
        Dim vistos As New List(Of String)
        Dim cola As New Queue(Of String)(respuestas)
        ' Each box keeps its answer, given again on every tick until the box is gone.
        Dim dadas As New Dictionary(Of Form, String)
        Dim vueltas As New Dictionary(Of Form, Integer)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If Not frm.Modal OrElse Not frm.Visible Then Continue For
                                   Dim caja As TextBox = frm.Controls.OfType(Of TextBox).FirstOrDefault
                                   Dim abrir As Button = frm.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = "Open")
                                   Dim campo = frm.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                   If Not dadas.ContainsKey(frm) Then
                                       dadas(frm) = If(cola.Count > 0, cola.Dequeue(), "")
                                       vueltas(frm) = 0
                                       vistos.Add(If(caja IsNot Nothing AndAlso abrir Is Nothing, frm.Controls.OfType(Of Label).First.Text, If(campo Is Nothing, frm.Text, CStr(campo.GetValue(frm)))))
                                   End If
                                   Dim r As String = dadas(frm)
                                   vueltas(frm) += 1
                                   If abrir IsNot Nothing Then
                                       ' Mono's file dialog: into the file's folder, then the file, each after the dialog has
                                       ' made its thumbnails (leaving a folder while it makes them deadlocks Mono).
                                       Dim nombre As ComboBox = frm.Controls.OfType(Of ComboBox).Where(Function(c) c.GetType Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First
                                       If vueltas(frm) = 40 Then nombre.Text = Path.GetDirectoryName(r)
                                       If vueltas(frm) = 80 Then nombre.Text = Path.GetFileName(r)
                                       If vueltas(frm) = 40 OrElse vueltas(frm) = 80 Then abrir.PerformClick()
                                   ElseIf caja IsNot Nothing Then
                                       caja.Text = r
                                       frm.DialogResult = DialogResult.OK
                                   Else
                                       frm.DialogResult = If(r = "no", DialogResult.No, If(r = "si", DialogResult.Yes, DialogResult.OK))
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            accion()
            Dim hasta As Date = Date.Now.AddSeconds(5)
            Do While cola.Count > 0 AndAlso Date.Now < hasta
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
        Finally
            t.Stop()
        End Try
        Return vistos
    End Function
End Module

''' <summary>Products and inventory, driven through the forms' own handlers.</summary>
Public Class ProductosTests

    Private Shared Function Producto(codigo As String) As DataRow
        Dim t As DataTable = PruebaBase.Sql("SELECT * FROM productos WHERE codigo = '" & codigo & "'")
        Return If(t.Rows.Count > 0, t.Rows(0), Nothing)
    End Function

    <Fact>
    Public Sub Menu_BuscaPorTextoYLinea_PintaCodigosRepetidos_YCopiaElPrecio()
        Dim menu As f_menu = Sesion()
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo IN ('BUS-1','BUS-2')")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, linea, p1, p2, p3, e1, proveedor) VALUES ('BUS-1','BUSQUEDA ACEITE','LUBRICANTES',2.5,2.25,2,-1,''),('BUS-1','BUSQUEDA ACEITE B','FILTROS',3,2,1,4,''),('BUS-2','BUSQUEDA FILTRO','FILTROS',1,1,1,0,'')")

        menu.tbuscar.Text = "BUSQUEDA"
        Dim avisos = Responder(Sub() menu.bbuscar.PerformClick())
        Assert.Equal(3, menu.ddatos.Rows.Count)
        Assert.Equal({"Existen códigos repetidos en los resultados."}, avisos.ToArray)
        Assert.Equal(Color.Yellow, menu.ddatos.Rows(0).DefaultCellStyle.BackColor)
        Assert.Equal(Color.Yellow, menu.ddatos.Rows(1).DefaultCellStyle.BackColor)
        Assert.NotEqual(Color.Yellow, menu.ddatos.Rows(2).DefaultCellStyle.BackColor)

        menu.tlinea.Text = "FILTROS"
        Responder(Sub() menu.bbuscar.PerformClick())
        Assert.Equal(2, menu.ddatos.Rows.Count)

        Enlace(menu.bversaldosnegativos)
        Assert.Contains(menu.ddatos.Rows.Cast(Of DataGridViewRow), Function(f) f.Cells(2).Value.ToString = "BUSQUEDA ACEITE")

        ' P1 of the first row to the clipboard.
        Dim fila As Integer = menu.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(f) f.Cells(2).Value.ToString = "BUSQUEDA ACEITE").Index
        Responder(Sub() Celda(menu.ddatos, fila, 10))
        Assert.Equal("CODIGO : BUS-1" & vbCrLf & "DESCRIPCION : BUSQUEDA ACEITE" & vbCrLf & "PRECIO : $2.50", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Menu_VerProducto_CargaImagenYDescripcion_YLaCopia()
        Dim menu As f_menu = Sesion()
        Dim png As String = Path.Combine(Path.GetTempPath(), "producto_" & Guid.NewGuid.ToString("N") & ".png")
        Using b As New Bitmap(8, 8)
            b.Save(png, Imaging.ImageFormat.Png)
        End Using
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo = 'IMG-1'")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, linea, proveedor) VALUES ('IMG-1','PRODUCTO CON FOTO','LUBRICANTES','" & New Uri(png).AbsoluteUri & "')")
        menu.tbuscar.Text = "IMG-1"
        Responder(Sub() menu.bbuscar.PerformClick())

        Celda(menu.ddatos, 0, 25)
        Assert.NotNull(menu.timagenproducto.Image)
        Assert.Equal("DESCRIPCION :" & vbLf & "PRODUCTO CON FOTO" & vbLf & vbLf & "LUBRICANTES", menu.tdescripciondelproducto.Text)

        Dim aviso = Responder(Sub() Invocar(menu.timagenproducto, "OnClick", EventArgs.Empty))
        Assert.Equal({"Imagen y descripción copiadas al portapapeles."}, aviso.ToArray)
        Assert.Equal("PRODUCTO CON FOTO", Clipboard.GetText())
        File.Delete(png)
    End Sub

    <Fact>
    Public Sub Productos_RegistraEditaYElimina_ElKardexSigueAlCodigo()
        Dim menu As f_menu = Sesion()
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo IN ('REG-1','REG-2','REG-H')")
        PruebaBase.Ejecutar("DELETE FROM productos_familia WHERE codigo_madre IN ('REG-1','REG-2')")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion) VALUES ('REG-H','COMPONENTE')")
        Dim catalogo As f_productos = DTE_Pro.My.MyProject.Forms.f_productos
        catalogo.Show()
        catalogo.bguardar.PerformClick()
        Dim reg As f_productos_registro = DTE_Pro.My.MyProject.Forms.f_productos_registro
        Assert.True(reg.Visible)
        reg.tcodigo.Text = "REG-1"
        reg.tdescripcion.Text = "ACEITE REGISTRADO"
        reg.tlinea.Text = "FILTROS"
        reg.tcosto.Text = "1.5"
        reg.tp1.Text = "3"
        reg.tp2.Text = "2.75"
        reg.tp3.Text = "2.5"
        reg.ddatos.Rows.Add("REG-H", 2, "COMPONENTE")
        Dim avisos = Responder(Sub() reg.bguardar.PerformClick())
        Assert.Equal({"Registrado exitosamente "}, avisos.ToArray)
        Dim p As DataRow = Producto("REG-1")
        Assert.Equal("ACEITE REGISTRADO", p("descripcion"))
        Assert.Equal("FILTROS", p("linea"))
        Assert.Equal(2.75F, CSng(p("p2")))
        Assert.Equal(2.0R, CDbl(PruebaBase.Sql("SELECT cantidad FROM productos_familia WHERE codigo_madre = 'REG-1' AND codigo = 'REG-H'").Rows(0)(0)))

        ' The same code again is refused.
        reg.tcodigo.Text = "REG-1"
        reg.tdescripcion.Text = "OTRO"
        Assert.Equal({"Lo sentimos, este codigo ya esta registrado"}, Responder(Sub() reg.bguardar.PerformClick()).ToArray)

        ' Edit from the catalogue: the code changes and its kardex rows follow.
        PruebaBase.Ejecutar("INSERT INTO kardex (codigo, cantidad, desde, para) VALUES ('REG-1', 5, 'Otros', 'SUC1')")
        catalogo.tbuscar.Text = "REG-1"
        catalogo.bbuscar.PerformClick()
        Assert.Equal(1, catalogo.ddatos.Rows.Count)
        Celda(catalogo.ddatos, 0, 27)
        Assert.Equal("REG-1", reg.tcodigo.Text)
        Assert.Equal(1, reg.ddatos.Rows.Count)
        reg.tcodigo.Text = "REG-2"
        reg.tp1.Text = "3.25"
        Responder(Sub() reg.bguardar.PerformClick(), "si")
        Assert.Null(Producto("REG-1"))
        Assert.Equal(3.25F, CSng(Producto("REG-2")("p1")))
        Assert.Equal(1, CInt(PruebaBase.Sql("SELECT COUNT(*) FROM kardex WHERE codigo = 'REG-2'").Rows(0)(0)))

        ' Delete, after the confirmation.
        catalogo.tbuscar.Text = "REG-2"
        catalogo.bbuscar.PerformClick()
        Responder(Sub() Celda(catalogo.ddatos, 0, 29), "si")
        Assert.Null(Producto("REG-2"))
        catalogo.Close()
    End Sub

    <Fact>
    Public Sub Productos_ContrasenaDelDia_MuestraEditarYEliminarAlVendedor_OtraNo()
        Dim menu As f_menu = Sesion()
        menu.trol.Text = "VENDEDOR"
        Dim catalogo As f_productos = DTE_Pro.My.MyProject.Forms.f_productos
        catalogo.Close()
        catalogo = DTE_Pro.My.MyProject.Forms.f_productos
        catalogo.Show()
        menu.trol.Text = "ADMINISTRADOR"
        Assert.False(catalogo.ddatos.Columns("ceditar").Visible)
        catalogo.tcontrasena.Text = "123"
        Assert.False(catalogo.ddatos.Columns("eliminar").Visible)
        catalogo.tcontrasena.Text = CStr(Date.Now.Day) & CStr(Date.Now.Month) & CStr(Date.Now.Year)
        Assert.True(catalogo.ddatos.Columns("ceditar").Visible)
        Assert.True(catalogo.ddatos.Columns("eliminar").Visible)
        Assert.True(catalogo.ddatos.Columns("e8").Visible = False AndAlso catalogo.ddatos.Columns("e10").Visible = False)
        catalogo.Close()
    End Sub

    <Fact>
    Public Sub Lineas_RegistraUna_YLaQueUsaUnProductoNoSeBorra()
        Sesion()
        PruebaBase.Ejecutar("DELETE FROM productos_linea WHERE descripcion IN ('LINEA NUEVA','LINEA USADA')")
        PruebaBase.Ejecutar("INSERT INTO productos_linea (descripcion) VALUES ('LINEA USADA')")
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo = 'LIN-1'")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, linea) VALUES ('LIN-1','USA LA LINEA','LINEA USADA')")
        Dim reg As f_productos_registro = DTE_Pro.My.MyProject.Forms.f_productos_registro
        reg.Show()
        reg.bbuscarlinea.PerformClick()
        Dim lineas As f_productos_linea = DTE_Pro.My.MyProject.Forms.f_productos_linea
        lineas.tdescripcion.Text = "LINEA NUEVA"
        Responder(Sub() lineas.bregistrar.PerformClick())
        Assert.Equal(1, PruebaBase.Sql("SELECT * FROM productos_linea WHERE descripcion = 'LINEA NUEVA'").Rows.Count)
        Assert.Contains(CType(reg.tlinea.DataSource, DataTable).Rows.Cast(Of DataRow), Function(r) r("descripcion").ToString = "LINEA NUEVA")

        Dim usada As Integer = lineas.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(f) f.Cells(1).Value.ToString = "LINEA USADA").Index
        Dim aviso = Responder(Sub() Celda(lineas.ddatos, usada, 2), "si")
        Assert.Equal({"Debes desligar esta linea al los productos que tienes enlazados con esta."}, aviso.ToArray)
        Assert.Equal(1, PruebaBase.Sql("SELECT * FROM productos_linea WHERE descripcion = 'LINEA USADA'").Rows.Count)

        Dim nueva As Integer = lineas.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(f) f.Cells(1).Value.ToString = "LINEA NUEVA").Index
        Responder(Sub() Celda(lineas.ddatos, nueva, 2), "si")
        Assert.Equal(0, PruebaBase.Sql("SELECT * FROM productos_linea WHERE descripcion = 'LINEA NUEVA'").Rows.Count)
        lineas.Close()
        reg.Close()
    End Sub

    <Fact>
    Public Sub Kardex_DelProductoDesdeElMenu_YCambioDeCodigoConLaContrasenaDelDia()
        Dim menu As f_menu = Sesion()
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo IN ('KAR-1','KAR-9')")
        PruebaBase.Ejecutar("DELETE FROM kardex WHERE codigo IN ('KAR-1','KAR-9')")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, proveedor) VALUES ('KAR-1','CON KARDEX',''),('KAR-9','OTRO','')")
        PruebaBase.Ejecutar("INSERT INTO kardex (codigo, cantidad, preciounitario, monto, desde, para, metodo) VALUES ('KAR-1', 10, 1, 10, 'Otros', 'SUC1', 'ENTRADA'),('KAR-1', 3, 2, 6, 'SUC1', 'Otros', 'VENTA')")
        menu.tbuscar.Text = "KAR-1"
        Responder(Sub() menu.bbuscar.PerformClick())
        Celda(menu.ddatos, 0, 24)
        Dim k As f_ventaskardex = DTE_Pro.My.MyProject.Forms.f_ventaskardex
        Assert.Equal(2, k.ddatos.Rows.Count)
        Assert.Equal("7.00", k.ttotal.Text)

        ' Without the daily password the code cell does not open for editing.
        k.tcontrasena.Text = "0"
        k.ddatos.CurrentCell = k.ddatos.Rows(1).Cells(5)
        Assert.False(k.ddatos.BeginEdit(False))
        k.tcontrasena.Text = CStr(Date.Now.Day) & CStr(Date.Now.Month) & CStr(Date.Now.Year)
        Assert.True(k.ddatos.BeginEdit(False))
        k.ddatos.EditingControl.Text = "KAR-9"
        Dim aviso = Responder(Sub() k.ddatos.EndEdit())
        Assert.Equal({"Codigo actualizado exitosamente"}, aviso.ToArray)
        Assert.Equal(1, CInt(PruebaBase.Sql("SELECT COUNT(*) FROM kardex WHERE codigo = 'KAR-9'").Rows(0)(0)))
        ' Both products are queued; at the next start the panel's Actualizar refreshes them from their kardex.
        Pendientes(menu)
        Responder(Sub() menu.bactualizar.PerformClick(), "")
        Assert.Equal(10.0F, CSng(Producto("KAR-1")("e1")))
        Assert.Equal(-3.0F, CSng(Producto("KAR-9")("e1")))
        k.Close()
    End Sub

    ''' <summary>What f_menu's Load does with the codes queued in C:\dte\actualizarexistencias.txt.</summary>
    Private Shared Sub Pendientes(menu As f_menu)
        GetType(f_menu).GetMethod("CargarPendientesExistenciasSoloAviso", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, Nothing)
    End Sub

    <Fact>
    Public Sub ActualizarExistencias_PendientesDelArchivoAlInicio_SeVenYSeRecalculan()
        Dim menu As f_menu = Sesion()
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo = 'EXI-1'")
        PruebaBase.Ejecutar("DELETE FROM kardex WHERE codigo = 'EXI-1'")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, e1, e2) VALUES ('EXI-1','EXISTENCIAS',99,99)")
        PruebaBase.Ejecutar("INSERT INTO kardex (codigo, cantidad, desde, para) VALUES ('EXI-1', 10, 'Otros', 'SUC1'),('EXI-1', 4, 'SUC1', 'SUC2'),('EXI-1', 1, 'SUC2', 'Otros')")
        File.WriteAllText("C:\dte\actualizarexistencias.txt", "EXI-1" & vbCrLf)
        Pendientes(menu)
        Assert.True(menu.gactualizarexistencias.Visible)
        Assert.True(menu.Controls.GetChildIndex(menu.gactualizarexistencias) < menu.Controls.GetChildIndex(menu.ddatos))
        Dim aviso = Responder(Sub() menu.bactualizar.PerformClick(), "")
        Assert.Single(aviso)
        Assert.False(menu.gactualizarexistencias.Visible)
        Dim p As DataRow = Producto("EXI-1")
        Assert.Equal(6.0F, CSng(p("e1")))
        Assert.Equal(3.0F, CSng(p("e2")))
    End Sub

    Private Shared Function Correlativo() As Integer
        Return CInt(PruebaBase.Sql("SELECT numero FROM correlativos WHERE descripcion = 'operacion'").Rows(0)(0))
    End Function

    Private Shared Sub Enter(caja As TextBox, codigo As String)
        caja.Text = codigo
        Invocar(caja, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub Traslado_PorCodigoYCatalogo_GuardaKardexDocumentoYCorrelativo_EImprime()
        Dim menu As f_menu = Sesion()
        PruebaBase.Ejecutar("INSERT INTO sucursales (nombre, asignacion) SELECT 'SUC2', 'e2' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sucursales WHERE nombre = 'SUC2')")
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo IN ('TRA-1','TRA-2')")
        PruebaBase.Ejecutar("DELETE FROM kardex WHERE codigo IN ('TRA-1','TRA-2')")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, p1, tipodeventa) VALUES ('TRA-1','TRASLADO UNO',2,'AFECTAS'),('TRA-2','TRASLADO DOS',1.5,'AFECTAS')")
        Dim antes As Integer = Correlativo()
        Dim f As f_trasladosyajustes = DTE_Pro.My.MyProject.Forms.f_trasladosyajustes
        f.Show()
        Try
            f.btrasladodeproductos.Checked = True
            f.tdesde.Text = "SUC1"
            f.tpara.Text = "SUC2"
            Enter(f.tcodigodebarras, "TRA-1")
            Enter(f.tcodigodebarras, "TRA-1")
            Assert.Equal(1, f.ddatos.Rows.Count)
            Assert.Equal(2.0F, CSng(f.ddatos.Rows(0).Cells(1).Value))
            Assert.Equal("TOTAL : $ 4.00", f.ttotal.Text)
            Assert.Equal({"Código ingresado no existe"}, Responder(Sub() Enter(f.tcodigodebarras, "NO-EXISTE")).ToArray)

            ' From the catalogue, through f_itempersonalizado.
            f.bitemcatalogo.PerformClick()
            Dim catalogo As f_productos = DTE_Pro.My.MyProject.Forms.f_productos
            catalogo.tbuscar.Text = "TRA-2"
            catalogo.bbuscar.PerformClick()
            Celda(catalogo.ddatos, 0, 26)
            Dim item As f_itempersonalizado = DTE_Pro.My.MyProject.Forms.f_itempersonalizado
            item.tcantidad.Text = "."
            item.tcantidad.Text = "3"
            item.bagregar.PerformClick()
            Assert.Equal(2, f.ddatos.Rows.Count)
            Assert.Equal("TOTAL : $ 8.50", f.ttotal.Text)

            Dim avisos = Responder(Sub() f.bguardar.PerformClick(), "", "si", "")
            Assert.Equal("Guardado exitosamente", avisos(0))
            Dim id As Integer = antes + 1
            Assert.Equal(id, Correlativo())
            Dim k As DataTable = PruebaBase.Sql("SELECT * FROM kardex WHERE idoperacion = " & id & " ORDER BY codigo")
            Assert.Equal(2, k.Rows.Count)
            Assert.Equal("TRA-2", k.Rows(1)("codigo"))
            Assert.Equal(3.0F, CSng(k.Rows(1)("cantidad")))
            Assert.Equal("SUC1", k.Rows(1)("desde"))
            Assert.Equal("SUC2", k.Rows(1)("para"))
            Dim doc As DataTable = PruebaBase.Sql("SELECT * FROM documentosemitidos WHERE idoperacion = " & id)
            Assert.Equal("TRASLADO", doc.Rows(0)("tipodocumento"))
            Assert.Equal("17", doc.Rows(0)("tipodocumento_codigo").ToString)
            Assert.Equal(8.5F, CSng(doc.Rows(0)("totalapagar")))
            Dim reporte As f_rajustesetraslados = DTE_Pro.My.MyProject.Forms.f_rajustesetraslados
            Assert.True(reporte.Visible)
            Assert.Equal(2, reporte.dteproDataSet.kardex.Rows.Count)
            reporte.Close()

            ' bnuevo ran the automatic stock update of the queued codes.
            Assert.Equal(0, f.ddatos.Rows.Count)
            Assert.Equal(-2.0F, CSng(Producto("TRA-1")("e1")))
            Assert.Equal(2.0F, CSng(Producto("TRA-1")("e2")))
            Assert.Equal(3.0F, CSng(Producto("TRA-2")("e2")))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Ajuste_ConMetodoNuevo_EntraALaSucursal_YDestinosIgualesNo()
        Dim menu As f_menu = Sesion()
        PruebaBase.Ejecutar("DELETE FROM ajustesdeinventario WHERE descripcion IN ('DONACION PRUEBA','BORRAR\\PRUEBA')")
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo = 'AJU-1'")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, p1) VALUES ('AJU-1','AJUSTE UNO',4)")
        Dim f As f_trasladosyajustes = DTE_Pro.My.MyProject.Forms.f_trasladosyajustes
        f.Show()
        Try
            f.bcrearmetodo.PerformClick()
            Dim metodos As f_metodos = DTE_Pro.My.MyProject.Forms.f_metodos
            metodos.ttipo.Text = "ENTRADA"
            metodos.tdescripcion.Text = "DONACION PRUEBA"
            Responder(Sub() metodos.bregistrar.PerformClick())
            metodos.tdescripcion.Text = "BORRAR\PRUEBA"
            Responder(Sub() metodos.bregistrar.PerformClick())
            Dim borrar As Integer = metodos.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(2).Value.ToString = "BORRAR\PRUEBA").Index
            Responder(Sub() Celda(metodos.ddatos, borrar, 3), "si")
            Assert.Equal(1, PruebaBase.Sql("SELECT * FROM ajustesdeinventario WHERE descripcion IN ('DONACION PRUEBA','BORRAR\\PRUEBA')").Rows.Count)
            metodos.Close()

            f.bajustedeinventario.Checked = True
            f.ttipo.Text = "SALIDA"
            f.ttipo.Text = "ENTRADA"
            f.tpor.Text = "DONACION PRUEBA"
            Enter(f.tcodigodebarras, "AJU-1")
            f.ddatos.Rows(0).Cells(1).Value = 5
            f.sumar()
            f.tdesde.Text = "SUC1"
            f.tpara.Text = "SUC1"
            Dim antes As Integer = Correlativo()
            Assert.Equal({"No pueden ser iguales los destinos"}, Responder(Sub() f.bguardar.PerformClick()).ToArray)
            Assert.Equal(antes, Correlativo())

            f.tdesde.Text = "Otros"
            Responder(Sub() f.bguardar.PerformClick(), "", "no", "")
            Assert.Equal(antes + 1, Correlativo())
            Dim k As DataRow = PruebaBase.Sql("SELECT * FROM kardex WHERE idoperacion = " & (antes + 1)).Rows(0)
            Assert.Equal("AJU-1", k("codigo"))
            Assert.Equal("Otros", k("desde"))
            Assert.Equal("SUC1", k("para"))
            Assert.Equal("DONACION PRUEBA", k("metodo"))
            Assert.Equal("AJUSTE DE INVENTARIOS", PruebaBase.Sql("SELECT tipodocumento FROM documentosemitidos WHERE idoperacion = " & (antes + 1)).Rows(0)(0))
            Assert.Equal(5.0F, CSng(Producto("AJU-1")("e1")))
        Finally
            f.Close()
        End Try
    End Sub
End Class
