''' <summary>
''' POS Venta (f_menu "POS Venta"): the emisordte of the session's register and branch with the
''' POS customer picker (f_buscar_cliente_pos, "CLIENTE FINAL" by default) and a product search
''' list. Items by code, totals, payment (f_formadepagos), saving, transmission and the ticket are
''' emisordte's own (bfacturar).
''' </summary>
Public Class pos_venta

    Private Sub pos_venta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelX1.Text = "POS VENTA"
        ' The POS only sells; the customer comes from f_buscar_cliente_pos, which these buttons of
        ' the emisor (f_registrohumano, actividades, f_productos) would send to emisordte instead.
        tmetodo.Visible = False
        bbuscarcliente.Visible = False
        bactividad.Visible = False
        bbuscarproducto.Visible = False
        ' In the places of the buttons they stand for, as the emisor's layout came out scaled.
        bcliente.SetBounds(bactividad.Left, bactividad.Top, bbuscarcliente.Right - bactividad.Left, bactividad.Height)
        bbuscar.Bounds = bbuscarproducto.Bounds
        dproductos.Bounds = ddatos.Bounds
        clienteelegido("CLIENTE FINAL", "")
    End Sub

    Private Sub pos_venta_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If idcaja = 0 Then elegircaja()
        If idcaja = 0 Then
            Me.Close()
            Exit Sub
        End If
        mostrarcaja()
        tcodigodebarras.Focus()
    End Sub

    ''' <summary>
    ''' The register opened this session in DTE > Emisor de DTE, or one of the branch's active
    ''' registers checked with its password in f_validaciondecaja, as f_caja_selector does.
    ''' </summary>
    Sub elegircaja()
        If My.Forms.emisordte.idcaja > 0 Then
            idcaja = My.Forms.emisordte.idcaja
            caja = My.Forms.emisordte.caja
            Exit Sub
        End If
        Using v As New f_validaciondecaja
            v.Text = "Seleccione su caja"
            AddHandler v.Button1.Click, Sub()
                                            Dim t As DataTable = TryCast(f_menu.dconsulta.DataSource, DataTable)
                                            If v.tcaja.SelectedIndex < 0 OrElse t Is Nothing OrElse t.Rows.Count = 0 Then
                                                MsgBox("Contraseña incorrecta para la caja " & v.tcaja.Text, vbCritical)
                                                Exit Sub
                                            End If
                                            idcaja = CInt(t.Rows(0)("id"))
                                            caja = t.Rows(0)("id").ToString & "-" & t.Rows(0)("nombre").ToString
                                            v.DialogResult = DialogResult.OK
                                        End Sub
            v.ShowDialog(Me)
        End Using
    End Sub

    Private Sub pos_venta_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2 : bbuscar.PerformClick()
            Case Keys.F3 : bcliente.PerformClick()
            Case Keys.Escape : dproductos.Visible = False
        End Select
    End Sub

#Region "CLIENTE"

    Private Sub bcliente_Click(sender As Object, e As EventArgs) Handles bcliente.Click
        Using f As New f_buscar_cliente_pos
            If f.ShowDialog(Me) = DialogResult.OK Then clienteelegido(f.cliente_nombre, f.cliente_dui)
        End Using
        tcodigodebarras.Focus()
    End Sub

    ''' <summary>
    ''' Fills the customer from its clientes row (by name and DUI, as f_buscar_cliente_pos gives
    ''' them) and picks the document it calls for: a taxpayer with NIT and NRC gets the credit
    ''' fiscal, anyone else (CLIENTE FINAL too) the factura.
    ''' </summary>
    Sub clienteelegido(ByVal nombre As String, ByVal dui As String)
        limpiarcliente()
        If nombre <> "CLIENTE FINAL" Then
            Dim t As DataTable = New conexion().consultar("SELECT * FROM clientes WHERE tipo = 'CLIENTE' AND UPPER(TRIM(nombre)) = @nombre AND TRIM(dui) = @dui ORDER BY id LIMIT 1", "@nombre", nombre, "@dui", dui)
            If t.Rows.Count > 0 Then
                Dim r As DataRow = t.Rows(0)
                idcliente = CInt(r("id"))
                tnit.Text = r("nit").ToString
                tdepartamento.Text = r("depto").ToString
                tdepto_codigo.Text = r("depto_codigo").ToString
                tmunicipio.Text = r("ciudad").ToString
                tmunicipio_codigo.Text = r("ciudad_codigo").ToString
                tdireccion.Text = r("direccion").ToString
                ttelefono.Text = r("telefono").ToString
                tcorreo.Text = r("correo").ToString
                tnrc.Text = r("nrc").ToString
                tactividad_codigo.Text = r("codigo_actividad").ToString
                tactividad.Text = r("actividad").ToString
                tpais.Text = r("pais").ToString
                tcodigopais.Text = r("pais_codigo").ToString
            End If
        End If
        tnombrecliente.Text = nombre
        tdui.Text = dui
        ttipodte.SelectedValue = If(tnit.Text.Trim <> "" AndAlso tnrc.Text.Trim <> "", "03", "01")
        bcliente.Text = nombre & " [F3]"
    End Sub

    ''' <summary>
    ''' Runs after emisordte's own handlers: a sale, NUEVO or "Limpiar cliente" leave the customer
    ''' empty, and the POS goes back to CLIENTE FINAL.
    ''' </summary>
    Private Sub volveraclientefinal(sender As Object, e As EventArgs) Handles bfacturar.Click, bnuevo.Click, blimpiarcliente.Click
        If tnombrecliente.Text.Trim = "" Then clienteelegido("CLIENTE FINAL", "")
    End Sub

#End Region

#Region "BUSQUEDA DE PRODUCTOS"

    ''' <summary>
    ''' Lists the products whose description or code contains the text of the barcode box; a click
    ''' on one adds it as if its code had been typed.
    ''' </summary>
    Private Sub bbuscar_Click(sender As Object, e As EventArgs) Handles bbuscar.Click
        Dim t As DataTable = New conexion().consultar("SELECT codigo AS CODIGO, descripcion AS DESCRIPCION, p1 AS `PRECIO 1`, p2 AS `PRECIO 2`, p3 AS `PRECIO 3` FROM productos WHERE descripcion LIKE @texto OR codigo LIKE @texto ORDER BY descripcion LIMIT 200", "@texto", "%" & tcodigodebarras.Text.Trim & "%")
        dproductos.DataSource = t
        dproductos.Visible = True
        dproductos.BringToFront()
        dproductos.Focus()
    End Sub

    Friend Sub dproductos_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dproductos.CellClick
        If e.RowIndex < 0 Then Exit Sub
        dproductos.Visible = False
        agregarproducto(Convert.ToString(dproductos.Rows(e.RowIndex).Cells(0).Value))
    End Sub

    Private Sub dproductos_KeyDown(sender As Object, e As KeyEventArgs) Handles dproductos.KeyDown
        If e.KeyCode = Keys.Enter AndAlso dproductos.CurrentRow IsNot Nothing Then
            e.SuppressKeyPress = True
            dproductos_CellClick(dproductos, New DataGridViewCellEventArgs(0, dproductos.CurrentRow.Index))
        End If
    End Sub

#End Region

End Class
