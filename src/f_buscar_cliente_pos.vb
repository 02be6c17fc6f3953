' Lets the user pick a client for a sale from a searchable grid of cards, or choose the generic
' final client, and returns the choice in the public cliente_nombre and cliente_dui fields with
' DialogResult OK. Load builds every control in code, and the layout is recomputed on each resize.
' CargarClientes queries the clientes table through conexion, disposes the previous cards and
' builds one card per row. Each card's buttons carry the row in their Tag: one returns that
' client, the other opens the client editor dialog and then reloads the list.
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing

Public Class f_buscar_cliente_pos

    Dim data As New conexion()

    ''' <summary>
    ''' The caller reads these after the dialog closes. They change only on paths that also close
    ''' with OK, so after Cancel they still hold these defaults.
    ''' </summary>
    Public cliente_nombre As String = "CLIENTE FINAL"
    Public cliente_dui As String = ""

    Private flpClientes As FlowLayoutPanel
    Private tbuscar As TextBox
    Private bbuscar As Button
    Private bnuevo As Button
    Private bclienteFinal As Button
    Private bcancelar As Button
    Private lblTitulo As Label

    Private Sub f_buscar_cliente_pos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "Buscar cliente"

        Me.WindowState = FormWindowState.Maximized
        Me.StartPosition = FormStartPosition.CenterScreen
        ' The minimum size keeps the fixed offsets in AcomodarFormulario positive. At a client
        ' width near 900 the search box is about 330 wide and the card area about 850; at a height
        ' near 600 the card area is about 400 high.
        Me.MinimumSize = New System.Drawing.Size(900, 600)
        Me.BackColor = Color.FromArgb(245, 247, 250)

        lblTitulo = New Label()
        lblTitulo.Text = "SELECCIONAR CLIENTE"
        lblTitulo.Font = New Font("Segoe UI", 16, FontStyle.Bold)
        lblTitulo.ForeColor = Color.FromArgb(25, 118, 210)
        lblTitulo.TextAlign = ContentAlignment.MiddleCenter
        Me.Controls.Add(lblTitulo)

        tbuscar = New TextBox()
        tbuscar.Font = New Font("Segoe UI", 12, FontStyle.Bold)
        tbuscar.CharacterCasing = CharacterCasing.Upper
        Me.Controls.Add(tbuscar)

        bbuscar = CrearBotonSuperior("BUSCAR", Color.FromArgb(25, 118, 210))
        Me.Controls.Add(bbuscar)

        bnuevo = CrearBotonSuperior("NUEVO", Color.FromArgb(255, 152, 0))
        Me.Controls.Add(bnuevo)

        bclienteFinal = CrearBotonSuperior("CLIENTE FINAL", Color.FromArgb(46, 125, 50))
        Me.Controls.Add(bclienteFinal)

        flpClientes = New FlowLayoutPanel()
        flpClientes.AutoScroll = True
        flpClientes.WrapContents = True
        flpClientes.FlowDirection = FlowDirection.LeftToRight
        flpClientes.BackColor = Color.White
        flpClientes.Padding = New Padding(12)
        Me.Controls.Add(flpClientes)

        bcancelar = CrearBotonSuperior("CANCELAR", Color.FromArgb(220, 53, 69))
        Me.Controls.Add(bcancelar)

        ' Handlers, Resize included, are attached only after every control exists, so
        ' AcomodarFormulario never runs against a control that is still Nothing.
        AddHandler bbuscar.Click, AddressOf bbuscar_Click
        AddHandler bnuevo.Click, AddressOf bnuevo_Click
        AddHandler bclienteFinal.Click, AddressOf bclienteFinal_Click
        AddHandler bcancelar.Click, AddressOf bcancelar_Click
        AddHandler tbuscar.KeyDown, AddressOf tbuscar_KeyDown
        AddHandler Me.Resize, AddressOf f_buscar_cliente_pos_Resize

        ' Layout is applied once explicitly, then the unfiltered list is loaded.
        AcomodarFormulario()
        CargarClientes("")

    End Sub


    ''' <summary>
    ''' Builds a flat, borderless button with white text on the given color; used for the three
    ''' toolbar buttons and for Cancel.
    ''' </summary>
    Private Function CrearBotonSuperior(texto As String, colorFondo As Color) As Button
        Dim b As New Button()
        b.Text = texto
        b.Font = New Font("Segoe UI", 10, FontStyle.Bold)
        b.BackColor = colorFondo
        b.ForeColor = Color.White
        b.FlatStyle = FlatStyle.Flat
        b.FlatAppearance.BorderSize = 0
        b.Cursor = Cursors.Hand
        Return b
    End Function

    Private Sub f_buscar_cliente_pos_Resize(sender As Object, e As EventArgs)
        AcomodarFormulario()
    End Sub

    ''' <summary>
    ''' Places everything from the current client size: the toolbar buttons sit at fixed offsets
    ''' from the right edge, the card area fills the middle and Cancel is centered at the bottom.
    ''' For a client width of 1000 the search box spans 25 to 455, BUSCAR 470 to 570, NUEVO 580 to
    ''' 680 and CLIENTE FINAL 690 to 860.
    ''' </summary>
    Private Sub AcomodarFormulario()

        ' Any exception while positioning is swallowed, so a failed pass leaves the controls where
        ' they were.
        Try
            Dim anchoTotal As Integer = 25
            Dim anchoFormulario As Integer = Me.ClientSize.Width
            Dim altoFormulario As Integer = Me.ClientSize.Height

            lblTitulo.SetBounds(anchoTotal, 15, anchoFormulario - anchoTotal * 2, 40)

            tbuscar.SetBounds(anchoTotal, 70, anchoFormulario - 570, 38)
            bbuscar.SetBounds(anchoFormulario - 530, 70, 100, 38)
            bnuevo.SetBounds(anchoFormulario - 420, 70, 100, 38)
            bclienteFinal.SetBounds(anchoFormulario - 310, 70, 170, 38)

            ' The card area starts at 125 and ends 75 above the bottom, which leaves room for
            ' Cancel placed 60 above the bottom.
            flpClientes.SetBounds(anchoTotal, 125, anchoFormulario - anchoTotal * 2, altoFormulario - 200)

            bcancelar.SetBounds((anchoFormulario - 180) \ 2, altoFormulario - 60, 180, 40)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Doubles backslashes and single quotes so the text can be embedded in a single-quoted SQL
    ''' literal. For example, O'NEIL\ becomes O''NEIL\\. Nothing yields an empty string.
    ''' </summary>
    Private Function SQL(texto As String) As String
        If texto Is Nothing Then Return ""
        Return texto.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Turns Nothing or DBNull into an empty string. As a result every value stored in a card's
    ''' dictionary is a non-null string, and the later ToString and Trim calls on it do not meet
    ''' Nothing.
    ''' </summary>
    Private Function V(valor As Object) As String
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        Return valor.ToString()
    End Function

    ''' <summary>
    ''' Builds one fixed 260 by 145 card for a client row. The same dictionary goes into the Tag of
    ''' the card and of both buttons, so the click handlers recover the row without another query.
    ''' </summary>
    Private Function CrearPanelCliente(info As Dictionary(Of String, Object)) As Panel

        Dim panel As New Panel()
        panel.Size = New Size(260, 145)
        panel.Margin = New Padding(8)
        panel.BackColor = Color.FromArgb(250, 250, 250)
        panel.BorderStyle = BorderStyle.FixedSingle
        panel.Tag = info
        panel.Cursor = Cursors.Hand

        Dim lblNombre As New Label()
        lblNombre.Text = info("nombre").ToString()
        lblNombre.Font = New Font("Segoe UI", 9.5, FontStyle.Bold)
        lblNombre.ForeColor = Color.FromArgb(35, 35, 35)
        lblNombre.TextAlign = ContentAlignment.MiddleCenter
        lblNombre.SetBounds(8, 8, 242, 42)
        panel.Controls.Add(lblNombre)

        Dim lblDui As New Label()
        ' A blank or whitespace-only DUI shows as SIN DUI, and a blank phone shows as a dash.
        ' Non-blank values are shown untrimmed.
        lblDui.Text = "DUI: " & If(info("dui").ToString().Trim() = "", "SIN DUI", info("dui").ToString())
        lblDui.Font = New Font("Segoe UI", 8.5, FontStyle.Regular)
        lblDui.TextAlign = ContentAlignment.MiddleCenter
        lblDui.SetBounds(8, 52, 242, 22)
        panel.Controls.Add(lblDui)

        Dim lblTel As New Label()
        lblTel.Text = "TEL: " & If(info("telefono").ToString().Trim() = "", "-", info("telefono").ToString())
        lblTel.Font = New Font("Segoe UI", 8.5, FontStyle.Regular)
        lblTel.TextAlign = ContentAlignment.MiddleCenter
        lblTel.SetBounds(8, 74, 242, 22)
        panel.Controls.Add(lblTel)

        Dim btnUsar As New Button()
        btnUsar.Text = "USAR"
        btnUsar.Font = New Font("Segoe UI", 8.5, FontStyle.Bold)
        btnUsar.BackColor = Color.FromArgb(25, 118, 210)
        btnUsar.ForeColor = Color.White
        btnUsar.FlatStyle = FlatStyle.Flat
        btnUsar.FlatAppearance.BorderSize = 0
        btnUsar.Tag = info
        btnUsar.Cursor = Cursors.Hand
        btnUsar.SetBounds(25, 105, 95, 30)
        AddHandler btnUsar.Click, AddressOf ClickCliente
        panel.Controls.Add(btnUsar)

        Dim btnEditar As New Button()
        btnEditar.Text = "EDITAR"
        btnEditar.Font = New Font("Segoe UI", 8.5, FontStyle.Bold)
        btnEditar.BackColor = Color.FromArgb(255, 152, 0)
        btnEditar.ForeColor = Color.White
        btnEditar.FlatStyle = FlatStyle.Flat
        btnEditar.FlatAppearance.BorderSize = 0
        btnEditar.Tag = info
        btnEditar.Cursor = Cursors.Hand
        btnEditar.SetBounds(140, 105, 95, 30)
        AddHandler btnEditar.Click, AddressOf ClickEditarCliente
        panel.Controls.Add(btnEditar)

        Return panel

    End Function

    ''' <summary>
    ''' Disposes a control tree bottom-up. Children are copied to an array first because disposing a
    ''' child removes it from its parent's collection, which would change the collection during the
    ''' loop. A control with no children gives a zero-length array.
    ''' </summary>
    Private Sub LiberarControl(c As Control)
        Dim hijos(c.Controls.Count - 1) As Control
        c.Controls.CopyTo(hijos, 0)
        For Each hijo As Control In hijos
            LiberarControl(hijo)
        Next
        ' The font is read before Dispose and released after it. Panels are skipped because none
        ' in this form is given a Font of its own, so theirs is inherited from the parent.
        Dim fuente As Font = If(TypeOf c Is Panel, Nothing, c.Font)
        c.Dispose()
        If fuente IsNot Nothing Then fuente.Dispose()
    End Sub

    Private Sub CargarClientes(filtro As String)

        Try
            ' Controls.Clear only detaches the old cards and does not dispose them, so they are
            ' copied out first and then released through LiberarControl. This happens before the
            ' query, so if the query fails the list is left empty and the error is shown.
            Dim anteriores(flpClientes.Controls.Count - 1) As Control
            flpClientes.Controls.CopyTo(anteriores, 0)
            flpClientes.Controls.Clear()
            For Each anterior As Control In anteriores
                LiberarControl(anterior)
            Next

            Dim consulta As String = ""
            consulta &= "SELECT id, nombre, dui, nit, telefono, tipo "
            consulta &= "FROM clientes "
            consulta &= "WHERE tipo = 'CLIENTE' "

            ' A blank filter adds no condition and lists every CLIENTE row. Otherwise the escaped
            ' text is matched as a substring of name, DUI, NIT or phone; for example, 7012 matches
            ' any phone containing 7012.
            If filtro.Trim() <> "" Then
                consulta &= "AND (nombre LIKE '%" & SQL(filtro) & "%' "
                consulta &= "OR dui LIKE '%" & SQL(filtro) & "%' "
                consulta &= "OR nit LIKE '%" & SQL(filtro) & "%' "
                consulta &= "OR telefono LIKE '%" & SQL(filtro) & "%') "
            End If

            ' Results are sorted by name and capped at 200 cards.
            consulta &= "ORDER BY nombre ASC LIMIT 200"

            Dim dt As DataTable = data.consultar(consulta)

            ' Nothing and zero rows are treated alike: a single message label replaces the cards,
            ' sized to the panel's current width.
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                Dim lblVacio As New Label()
                lblVacio.Text = "No se encontraron clientes."
                lblVacio.Font = New Font("Segoe UI", 14, FontStyle.Bold)
                lblVacio.AutoSize = False
                lblVacio.TextAlign = ContentAlignment.MiddleCenter
                lblVacio.Size = New Size(flpClientes.Width - 40, 100)
                flpClientes.Controls.Add(lblVacio)
                Exit Sub
            End If

            For Each fila As DataRow In dt.Rows
                Dim info As New Dictionary(Of String, Object)
                info("id") = V(fila("id"))
                info("nombre") = V(fila("nombre"))
                info("dui") = V(fila("dui"))
                info("nit") = V(fila("nit"))
                info("telefono") = V(fila("telefono"))

                flpClientes.Controls.Add(CrearPanelCliente(info))
            Next

        Catch ex As Exception
            MsgBox("Error cargando clientes: " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the clicked card's client to the caller. The name is trimmed and uppercased, and if
    ''' it is empty the generic CLIENTE FINAL name is used instead. The DUI is only trimmed and may
    ''' be empty.
    ''' </summary>
    Private Sub ClickCliente(sender As Object, e As EventArgs)
        Dim b As Button = TryCast(sender, Button)
        If b Is Nothing Then Exit Sub

        Dim info As Dictionary(Of String, Object) = TryCast(b.Tag, Dictionary(Of String, Object))
        If info Is Nothing Then Exit Sub

        cliente_nombre = info("nombre").ToString().Trim().ToUpper()
        cliente_dui = info("dui").ToString().Trim()

        If cliente_nombre = "" Then
            cliente_nombre = "CLIENTE FINAL"
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the editor in edit mode, prefilled from the card's dictionary. The id was stored as a
    ''' string by V, so CInt parses it back. Only an OK result reloads the list, using the current
    ''' search text so the edit shows under the same filter.
    ''' </summary>
    Private Sub ClickEditarCliente(sender As Object, e As EventArgs)
        Dim b As Button = TryCast(sender, Button)
        If b Is Nothing Then Exit Sub

        Dim info As Dictionary(Of String, Object) = TryCast(b.Tag, Dictionary(Of String, Object))
        If info Is Nothing Then Exit Sub

        Dim f As New f_cliente_abm_pos()
        f.ModoEditar = True
        f.idcliente = CInt(info("id"))
        f.nombre = info("nombre").ToString()
        f.dui = info("dui").ToString()
        f.nit = info("nit").ToString()
        f.telefono = info("telefono").ToString()

        If f.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            CargarClientes(tbuscar.Text.Trim())
        End If
    End Sub

    ''' <summary>
    ''' After a client is created, the dialog's nombre is put into the search box and used as the
    ''' filter, so the list narrows to the new client and to similar names.
    ''' </summary>
    Private Sub bnuevo_Click(sender As Object, e As EventArgs)
        Dim f As New f_cliente_abm_pos()
        f.ModoEditar = False

        If f.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            tbuscar.Text = f.nombre
            CargarClientes(tbuscar.Text.Trim())
        End If
    End Sub

    Private Sub bbuscar_Click(sender As Object, e As EventArgs)
        CargarClientes(tbuscar.Text.Trim())
    End Sub

    Private Sub tbuscar_KeyDown(sender As Object, e As KeyEventArgs)
        ' Enter searches the same way as BUSCAR. SuppressKeyPress keeps the key from also being
        ' processed by the text box.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            CargarClientes(tbuscar.Text.Trim())
        End If
    End Sub

    ''' <summary>
    ''' Resets both results to their defaults and closes with OK, so the caller gets the generic
    ''' client rather than a cancel.
    ''' </summary>
    Private Sub bclienteFinal_Click(sender As Object, e As EventArgs)
        cliente_nombre = "CLIENTE FINAL"
        cliente_dui = ""

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes with Cancel and leaves both result fields untouched.
    ''' </summary>
    Private Sub bcancelar_Click(sender As Object, e As EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
