Imports System.Drawing.Printing
Imports System.Reflection
Imports DTE_Pro

''' <summary>
''' Restaurant orders (f_ordenes, its lock screen, f_mesasadmin, ord_grupos), driven through the
''' forms' default instances and their own handlers, as the buttons and keys reach them.
''' </summary>
Public Class OrdenesTests

    ''' <summary>Answers each message box shown while the action runs (Yes where asked, else closes it); returns their texts.</summary>
    Private Shared Function Avisos(accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If frm.Modal AndAlso frm.GetType.Name.Contains("MessageBox") Then
                                       ' Mono's MessageBoxForm keeps its text and buttons in these fields.
                                       Dim campos As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
                                       textos.Add(CStr(frm.GetType.GetField("msgbox_text", campos).GetValue(frm)))
                                       Dim botones As MessageBoxButtons = CType(frm.GetType.GetField("msgbox_buttons", campos).GetValue(frm), MessageBoxButtons)
                                       If botones = MessageBoxButtons.YesNo Then frm.DialogResult = DialogResult.Yes Else frm.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        accion()
        t.Stop()
        Return textos
    End Function

    ''' <summary>Calls a form's private event handler, as the control's event would.</summary>
    Private Shared Sub Evento(objeto As Object, manejador As String, e As EventArgs)
        objeto.GetType.GetMethod(manejador, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(objeto, New Object() {objeto, e})
    End Sub

    ''' <summary>Types a password into the lock screen and presses Enter.</summary>
    Private Shared Function Desbloquear(contrasena As String) As List(Of String)
        Dim d As f_ordenes_desbloquear = DTE_Pro.My.MyProject.Forms.f_ordenes_desbloquear
        d.tcontrasena.Text = contrasena
        Return Avisos(Sub() Evento(d, "tcontrasena_KeyDown", New KeyEventArgs(Keys.Enter)))
    End Function

    Private Shared Sub Pulsar(f As f_ordenes, texto As String)
        f.flpMain.Controls.OfType(Of Button).First(Function(b) b.Text = texto).PerformClick()
    End Sub

    ''' <summary>Unlocks a lock screen left open (closed locked, it would close f_menu) and closes f_ordenes.</summary>
    Private Shared Sub Cerrar(f As f_ordenes)
        If DTE_Pro.My.MyProject.Forms.f_ordenes_desbloquear.Visible Then Desbloquear("admin")
        f.Close()
    End Sub

    ''' <summary>Restaurant mode on, a group with a table, a line and three products; f_ordenes open (and unlocked).</summary>
    Private Shared Function Abrir(contrasena As String) As f_ordenes
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("UPDATE configuraciones SET valor = 'si' WHERE id = 7")
        PruebaBase.Ejecutar("DELETE FROM ord_ordenes WHERE idmesa LIKE 'ORD-%'; DELETE FROM ord_mesas WHERE nombre LIKE 'ORD-%'; DELETE FROM ord_grupos WHERE nombre LIKE 'ORD-%'; DELETE FROM productos WHERE codigo LIKE 'ORD-%'; DELETE FROM productos_linea WHERE descripcion = 'ORD-COCINA'; DELETE FROM usuarios WHERE usuario = 'mesero'")
        PruebaBase.Ejecutar("INSERT INTO ord_grupos (nombre) VALUES ('ORD-TERRAZA'); INSERT INTO ord_mesas (nombre, estado, grupo) VALUES ('ORD-M1', 'DISPONIBLE', 'ORD-TERRAZA'); INSERT INTO productos_linea (descripcion, print_comanda) VALUES ('ORD-COCINA', 'PDF'); INSERT INTO usuarios (usuario, contrasena, rol, sucursal) VALUES ('mesero', 'mesero1', 'VENDEDOR', 'SUC1')")
        ' comandar is the product's kitchen printer, as f_productos_registro stores it.
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, linea, p1, p2, p3, tipodeventa, comandar) VALUES ('ORD-1', 'CAFE AMERICANO', 'ORD-COCINA', 1.50, 1.25, 1.00, 'AFECTAS', 'PDF'), ('ORD-2', 'PUPUSA MIXTA', 'ORD-COCINA', 0.80, 0.70, 0.60, 'AFECTAS', 'PDF'), ('ORD-3', 'SODA LATA', 'ORD-COCINA', 1.00, 0.90, 0.80, 'AFECTAS', 'NO APLICA')")
        Dim menu As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
        menu.modorestaurante = "si"
        menu.valor_propina = 10
        Dim f As f_ordenes = DTE_Pro.My.MyProject.Forms.f_ordenes
        f.Show()
        If contrasena IsNot Nothing Then Desbloquear(contrasena)
        Return f
    End Function

    ''' <summary>Takes table ORD-M1's order (2 coffees, a pupusa found by search, a soda by barcode) and saves it.</summary>
    Private Shared Sub Comandar(f As f_ordenes, tickets As List(Of String))
        f.batender.PerformClick()
        Pulsar(f, "ORD-TERRAZA")
        Pulsar(f, "ORD-M1")
        Pulsar(f, "ORD-COCINA")
        Pulsar(f, "CAFE AMERICANO - $1.50")
        Pulsar(f, "CAFE AMERICANO - $1.50")
        f.tbuscarpersonalizado.Text = "pupusa"
        f.bbuscar.PerformClick()
        Pulsar(f, "PUPUSA MIXTA - $0.80")
        f.tcodigodebarras.Text = "ORD-3"
        Evento(f, "tcodigodebarras_KeyDown", New KeyEventArgs(Keys.Enter))
        ' Each page of the program's own kitchen-ticket document is noted with its printer and
        ' lines, and rendered in memory instead of on paper.
        Dim pd As PrintDocument = CType(GetType(f_ordenes).GetField("_pd", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), PrintDocument)
        pd.PrintController = New PreviewPrintController()
        Dim filas As FieldInfo = GetType(f_ordenes).GetField("currentItems", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim anotar As PrintPageEventHandler = Sub(s, e) tickets.Add(pd.PrinterSettings.PrinterName & ":" & String.Join(",", CType(filas.GetValue(f), List(Of DataGridViewRow)).Select(Function(r) r.Cells(1).Value & " " & r.Cells(2).Value)))
        AddHandler pd.PrintPage, anotar
        f.bguardar.PerformClick()
        RemoveHandler pd.PrintPage, anotar
    End Sub

    <Fact>
    Public Sub Ordenes_ComandarMesa_GuardaLineasOcupaMesaYImprimeComandaPorImpresora()
        Dim f As f_ordenes = Abrir("admin")
        Dim tickets As New List(Of String)
        Try
            Comandar(f, tickets)
            Assert.Equal(3, f.ddatos.Rows.Count)
            Assert.Equal("$5.28", f.ttotal.Text)  ' 3.00 + 0.80 + 1.00 and the 10 % tip

            Dim lineas As DataTable = PruebaBase.Sql("SELECT codigo, cantidad, precio, monto, comanda, destino, estado FROM ord_ordenes WHERE idmesa = 'ORD-M1' ORDER BY codigo")
            Assert.Equal({"ORD-1", "ORD-2", "ORD-3"}, lineas.Rows.Cast(Of DataRow).Select(Function(r) r("codigo").ToString).ToArray)
            Assert.Equal(2.0, CDbl(lineas.Rows(0)("cantidad")))
            Assert.Equal(1.5, CDbl(lineas.Rows(0)("precio")), 2)
            Assert.Equal(3.0, CDbl(lineas.Rows(0)("monto")), 2)
            Assert.Equal("PDF", lineas.Rows(0)("comanda"))
            Assert.Equal("CONSUMIR AQUI", lineas.Rows(0)("destino"))
            Assert.True(lineas.Rows.Cast(Of DataRow).All(Function(r) r("estado").ToString = "ACTIVO"))
            Assert.Equal("OCUPADA", PruebaBase.Sql("SELECT estado FROM ord_mesas WHERE nombre = 'ORD-M1'").Rows(0)(0))

            ' One ticket for the installed printer PDF with its two lines; the soda ("NO APLICA") gets none.
            Assert.Equal({"PDF:2 CAFE AMERICANO,1 PUPUSA MIXTA"}, tickets.ToArray)

            ' Saving locks the screen again; then the occupied list shows the table.
            Assert.False(f.Enabled)
            Desbloquear("admin")
            Dim grupos As List(Of Button) = f.flpMain.Controls.OfType(Of Button).ToList
            f.ToolStripMenuItem1.PerformClick()
            Assert.True(grupos.All(Function(b) b.IsDisposed))
            Assert.Equal({"ORD-M1"}, f.flpMain.Controls.OfType(Of Button).Select(Function(b) b.Text).Where(Function(t) t.StartsWith("ORD-")).ToArray)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Ordenes_LineaComandada_SoloLaBorraUnAdministrador()
        Dim f As f_ordenes = Abrir("admin")
        Try
            Comandar(f, New List(Of String))
            For Each contrasena In {"mesero1", "admin"}
                If Not DTE_Pro.My.MyProject.Forms.f_ordenes_desbloquear.Visible Then f.bbloquear.PerformClick()
                Desbloquear(contrasena)
                f.batender.PerformClick()
                Pulsar(f, "ORD-TERRAZA")
                Pulsar(f, "ORD-M1")
                f.ddatos.CurrentCell = f.ddatos.Rows(0).Cells(2)
                Dim textos As List(Of String) = Avisos(Sub() Evento(f, "ddatos_CellContentClick", New DataGridViewCellEventArgs(9, 0)))
                Dim quedan As Integer = CInt(PruebaBase.Sql("SELECT COUNT(*) FROM ord_ordenes WHERE idmesa = 'ORD-M1'").Rows(0)(0))
                If contrasena = "mesero1" Then
                    Assert.Contains(textos, Function(x) x.Contains("YA FUE COMANDADO"))
                    Assert.Equal(3, f.ddatos.Rows.Count)
                    Assert.Equal(3, quedan)
                Else
                    Assert.Equal(2, f.ddatos.Rows.Count)
                    Assert.Equal(2, quedan)
                    Assert.Equal("$1.98", f.ttotal.Text)  ' the pupusa and the soda and the 10 % tip
                End If
            Next
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Desbloquear_ContrasenaIncorrectaNoAbre_LaDeUnUsuarioSi()
        Dim f As f_ordenes = Abrir(Nothing)
        Try
            Assert.False(f.Enabled)
            Assert.Contains(Desbloquear("equivocada"), Function(t) t.Contains("Contraseña incorrecta"))
            Assert.False(f.Enabled)
            Assert.True(DTE_Pro.My.MyProject.Forms.f_ordenes_desbloquear.Visible)

            Desbloquear("mesero1")
            Assert.True(f.Enabled)
            Assert.Equal("mesero", f.usuario)
            Assert.Equal("NO", f.borrarcomandado)
            Assert.False(f.bgrupos.Visible)
            Assert.False(f.bmesas.Visible)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub MesasAdmin_AgregaMesaCambiaGrupoGuardaPropinaYEnviaLaMesaAlEmisor()
        Dim f As f_ordenes = Abrir("admin")
        Try
            Comandar(f, New List(Of String))
            Desbloquear("admin")
            PruebaBase.Ejecutar("INSERT INTO ord_grupos (nombre) VALUES ('ORD-SALON')")
            Dim menu As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
            menu.tsucursal.Text = "SUC1"
            menu.tusuario.Text = "admin"
            menu.conf_1 = "no"
            menu.atributo_producto = "no"
            Dim emisor As emisordte = DTE_Pro.My.MyProject.Forms.emisordte
            emisor.Show()
            emisor.ddatos.Rows.Clear()

            f.bmesas.PerformClick()
            Dim m As f_mesasadmin = DTE_Pro.My.MyProject.Forms.f_mesasadmin
            m.tdescripcion.Text = "ORD-M2"
            Assert.Empty(Avisos(Sub() m.bagregar.PerformClick()))
            Assert.Equal("DISPONIBLE", PruebaBase.Sql("SELECT estado FROM ord_mesas WHERE nombre = 'ORD-M2'").Rows(0)(0))

            ' The new table's GRUPO combo, opened as a click opens it and closed with a choice.
            Dim fila As DataGridViewRow = m.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "ORD-M2")
            m.ddatos.CurrentCell = fila.Cells(3)
            Avisos(Sub()
                       m.ddatos.BeginEdit(True)
                       Dim combo As ComboBox = CType(m.ddatos.EditingControl, ComboBox)
                       combo.SelectedIndex = combo.FindStringExact("ORD-SALON")
                       m.ddatos.EndEdit()
                   End Sub)
            Assert.Equal("ORD-SALON", PruebaBase.Sql("SELECT grupo FROM ord_mesas WHERE nombre = 'ORD-M2'").Rows(0)(0))

            m.tpropina.Text = "15"
            Avisos(Sub() m.bguardarpropina.PerformClick())
            Assert.Equal("15", PruebaBase.Sql("SELECT valor FROM configuraciones WHERE id = 10").Rows(0)(0))

            ' The total cell of ORD-M1 sends its active lines and the 15 % tip of 4.80.
            fila = m.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "ORD-M1")
            m.ddatos.CurrentCell = fila.Cells(1)
            Evento(m, "ddatos_CellContentClick", New DataGridViewCellEventArgs(2, fila.Index))
            Assert.Equal("ORD-M1", emisor.tidoperaciones.Text)
            Dim enviadas As String() = emisor.ddatos.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & r.Cells(2).Value & "|" & CDec(r.Cells(4).Value).ToString("0.00"))).ToArray
            Assert.Equal({"ORD-1|2|CAFE AMERICANO|3.00", "ORD-2|1|PUPUSA MIXTA|0.80", "ORD-3|1|SODA LATA|1.00", "0|1|PROPINA|0.72"}, enviadas)
            emisor.Close()
        Finally
            DTE_Pro.My.MyProject.Forms.f_menu.valor_propina = 10
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub OrdGrupos_AgregaYBorraUnGrupo()
        Dim f As f_ordenes = Abrir("admin")
        Try
            f.bgrupos.PerformClick()
            Dim g As ord_grupos = DTE_Pro.My.MyProject.Forms.ord_grupos
            g.tregistrar.Text = "ORD-BARRA"
            g.bregistrar.PerformClick()
            Assert.Equal(1, CInt(PruebaBase.Sql("SELECT COUNT(*) FROM ord_grupos WHERE nombre = 'ORD-BARRA'").Rows(0)(0)))
            Dim fila As DataGridViewRow = g.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "ORD-BARRA")
            g.ddatos.CurrentCell = fila.Cells(1)
            Avisos(Sub() Evento(g, "ddatos_CellContentClick", New DataGridViewCellEventArgs(2, fila.Index)))
            Assert.Equal(0, CInt(PruebaBase.Sql("SELECT COUNT(*) FROM ord_grupos WHERE nombre = 'ORD-BARRA'").Rows(0)(0)))
            Assert.DoesNotContain(g.ddatos.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(1).Value) = "ORD-BARRA")
            g.Close()
        Finally
            Cerrar(f)
        End Try
    End Sub
End Class
