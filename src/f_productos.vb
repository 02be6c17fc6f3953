Imports System.Data
Imports DevComponents.DotNetBar
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Public Class f_productos
    ''' <summary>
    ''' Shared connection helper for every query and command in this form; consultar returns a
    ''' DataTable that is bound to grids or read directly, and ejecutarcomandoOledb runs statements
    ''' such as ALTER and DELETE.
    ''' </summary>
    Dim data As New conexion
    Public llamadodesde As String


    ''' <summary>
    ''' Looks up the family rows whose codigo_madre equals the code in column 1 of the selected
    ''' product and binds them to f_menu.dconsulta as a scratch grid. It then copies columns 1 to 3
    ''' of each row into the registration form's grid, appending them to any rows already there.
    ''' </summary>
    Public Sub cargarfamilia()
        'cargar la familia de este producto
        f_menu.dconsulta.DataSource = data.consultar("Select * from productos_familia where codigo_madre = '" + MySqlHelper.EscapeString(ddatos.CurrentRow.Cells(1).Value.ToString) + "'")
        For Each fila As DataGridViewRow In f_menu.dconsulta.Rows


            f_productos_registro.ddatos.Rows.Add(fila.Cells(1).Value, fila.Cells(2).Value, fila.Cells(3).Value)

        Next
    End Sub

    ''' <summary>
    ''' Shows only the stock columns that have a configured branch. Codes SUC1 to SUC10 map to grid
    ''' columns 14 to 23, and each column's header becomes the branch's InfoSucursal text. For
    ''' example, SUC3 gives 14 + (3 - 1) = 16.
    ''' </summary>
    Public Sub namesucursales()
        ' Asegura que las columnas SUC1..SUC10 empiezan ocultas
        Dim baseCol As Integer = 14 ' E1 index base
        ' Hides all ten candidate columns first, so a branch that is missing from
        ' f_menu.dsucursales leaves its column hidden.
        For i = baseCol To baseCol + 9
            ' The bounds check keeps a grid with fewer columns from throwing.
            If i >= 0 AndAlso i < ddatos.Columns.Count Then
                ddatos.Columns(i).Visible = False
            End If
        Next

        ' Recorre f_menu.dsucursales para obtener InfoSucursal
        For Each dRow As DataGridViewRow In f_menu.dsucursales.Rows
            ' Skips the grid's placeholder new row, whose cells have no value to read.
            If Not dRow.IsNewRow Then
                Dim codigoSuc As String = dRow.Cells(1).Value.ToString() ' SUC1..SUC10
                Dim infoSuc As String = dRow.Cells(5).Value.ToString() ' InfoSucursal

                ' mapear SUC1..SUC10 hacia columnas E1..E10 en ddatos
                Dim numSuc As Integer
                ' Replace removes every "SUC", so "SUC10" parses to 10. A code such as "SUCX"
                ' fails TryParse and is ignored.
                If codigoSuc.StartsWith("SUC") AndAlso Integer.TryParse(codigoSuc.Replace("SUC", ""), numSuc) Then
                    ' Numbers outside 1 to 10 would fall outside the ten reserved columns, so they
                    ' are ignored.
                    If numSuc >= 1 AndAlso numSuc <= 10 Then
                        Dim targetColIndex As Integer = baseCol + (numSuc - 1) ' E1 es baseCol+0
                        If targetColIndex >= 0 AndAlso targetColIndex < ddatos.Columns.Count Then
                            ddatos.Columns(targetColIndex).Visible = True
                            ddatos.Columns(targetColIndex).HeaderText = infoSuc
                        End If
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Branch columns are set first; the restaurant and role rules then adjust fixed column
    ''' indexes, and finally the line filter combo is filled.
    ''' </summary>
    Private Sub f_productos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        namesucursales()

        ' Ocultar opciones no deseadas para no restaurantes
        If f_menu.modorestaurante = "no" Then
            ' Column 20 is only relevant in restaurant mode.
            ddatos.Columns(20).Visible = False
        End If

        ' Ajustes segun rol y nuevas columnas
        Select Case f_menu.trol.Text
            ' Sellers lose the button that opens the blank registration form.
            Case "VENDEDOR"
                bguardar.Visible = False
        End Select
        ' Column 26 (custom item) is visible for every role. Columns 27 to 29 (edit, kardex,
        ' delete) and column 9 (cost, per the edit path) are shown only to ADMINISTRADOR.
        If f_menu.trol.Text = "ADMINISTRADOR" Then
            ddatos.Columns(26).Visible = True
            ddatos.Columns(27).Visible = True
            ddatos.Columns(28).Visible = True
            ddatos.Columns(29).Visible = True
            ddatos.Columns(9).Visible = True
        Else
            ddatos.Columns(26).Visible = True
            ddatos.Columns(27).Visible = False
            ddatos.Columns(28).Visible = False
            ddatos.Columns(29).Visible = False
            ddatos.Columns(9).Visible = False
        End If

        ' Ordered by description so the combo lists lines alphabetically.
        Dim tblLineas As DataTable = data.consultar("SELECT * FROM productos_linea ORDER BY descripcion")

        ' A synthetic row with only descripcion set is inserted at position 0. bbuscarlineas_Click
        ' compares against this exact text, so the two strings must match.
        Dim filaTodas As DataRow = tblLineas.NewRow()
        filaTodas.Item("descripcion") = "TODAS LAS LÍNEAS"
        tblLineas.Rows.InsertAt(filaTodas, 0)

        tlinea.DataSource = tblLineas
        tlinea.DisplayMember = "descripcion"
    End Sub

    Private Sub bbuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbuscar.Click
        ' Matches any description containing the text or a code equal to it, and replaces the
        ' grid's whole data source with the result.
        ddatos.DataSource = data.consultar("Select * from productos where descripcion like '%" + MySqlHelper.EscapeString(tbuscar.Text) + "%' or codigo = '" + MySqlHelper.EscapeString(tbuscar.Text) + "'")
        ddatos.Focus()
    End Sub

    Private Sub bguardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bguardar.Click
        ' Opens the registration form without filling any field, for a new product.
        f_productos_registro.Show()
    End Sub

    Private Sub ddatos_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles ddatos.CellBeginEdit
        ' Only column 19 accepts edits; every other cell cancels editing.
        If e.ColumnIndex <> 19 Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Adds visibilidadenweb, existenciasenwebmayorque and comandar with defaults when SHOW COLUMNS
    ''' finds them missing. The edit path reads these columns by name right after this call. Errors
    ''' are only shown as a warning, so the caller goes on either way.
    ''' </summary>
    Private Sub VerificarCamposExtrasDeProductos()
        ' Agrega las columnas si no existen para evitar errores en el UPDATE
        Try
            Dim dt As DataTable = data.consultar("SHOW COLUMNS FROM productos LIKE 'visibilidadenweb'")
            If dt.Rows.Count = 0 Then data.ejecutarcomandoOledb("ALTER TABLE productos ADD COLUMN visibilidadenweb VARCHAR(2) DEFAULT 'NO'")

            dt = data.consultar("SHOW COLUMNS FROM productos LIKE 'existenciasenwebmayorque'")
            If dt.Rows.Count = 0 Then data.ejecutarcomandoOledb("ALTER TABLE productos ADD COLUMN existenciasenwebmayorque DECIMAL(12,2) DEFAULT 0")

            dt = data.consultar("SHOW COLUMNS FROM productos LIKE 'comandar'")
            If dt.Rows.Count = 0 Then data.ejecutarcomandoOledb("ALTER TABLE productos ADD COLUMN comandar VARCHAR(200) DEFAULT ''")

        Catch ex As Exception
            MessageBox.Show("Error al verificar campos de productos: " & ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked column: 26 loads a custom item, 27 edits, 28 opens kardex and 29
    ''' deletes. Each action reads its values from ddatos.CurrentRow.
    ''' </summary>
    Private Sub ddatos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ddatos.CellContentClick

        ' Ignorar clicks en encabezados
        If e.RowIndex < 0 Then Exit Sub


        'EDITAR DESDE LA LISTA DE LOS PRODUCTOS, NOMBRE O EL CODIGO DEL PRODUCTO PARA PODERLO EMPEZAR A VENDER DE UNA VEZ
        If e.ColumnIndex = 26 Then

            'cargar productos personalizado(item personalizado o item que no existe)
            f_itempersonalizado.Show()
            ' The form is shown before its fields are filled. The code comes from column 1, the
            ' description from column 2 and the sale type from column 24.
            f_itempersonalizado.tcodigo.Text = ddatos.CurrentRow.Cells(1).Value.ToString
            f_itempersonalizado.tdescripcion.Text = ddatos.CurrentRow.Cells(2).Value.ToString
            f_itempersonalizado.ttipoventa.Text = ddatos.CurrentRow.Cells(24).Value.ToString

            ' The unit price is typed by hand only in COMPRA mode; otherwise it is locked to the
            ' list price below.
            If emisordte.metododeingreso = "COMPRA" Then

                f_itempersonalizado.tpreciounitario.Enabled = True

            Else
                f_itempersonalizado.tpreciounitario.Enabled = False

            End If


            ' The price tier selected on emisordte picks the source column: Precio 1 uses 10,
            ' Precio 2 uses 11 and Precio 3 uses 12. Any other text leaves the price box
            ' unchanged.
            Select Case emisordte.btipoprecio.Text


                Case "Precio 1"
                    'aqui estan llegando los datos de los precios
                    f_itempersonalizado.tpreciounitario.Text = ddatos.CurrentRow.Cells(10).Value.ToString

                Case "Precio 2"

                    f_itempersonalizado.tpreciounitario.Text = ddatos.CurrentRow.Cells(11).Value.ToString
                Case "Precio 3"

                    f_itempersonalizado.tpreciounitario.Text = ddatos.CurrentRow.Cells(12).Value.ToString

            End Select

            f_itempersonalizado.tcantidad.Focus()

        End If

        'EDITAR PRODUCTOS
        If e.ColumnIndex = 27 Then


            ' Must run before the SELECT below, which reads the three extra columns by name.
            VerificarCamposExtrasDeProductos()



            f_productos_registro.Show()

            ' codigo_anterior keeps the code as loaded, so the registration form can compare it
            ' with an edited code.
            f_productos_registro.tid.Text = ddatos.CurrentRow.Cells(0).Value.ToString
            f_productos_registro.tcodigo.Text = ddatos.CurrentRow.Cells(1).Value.ToString
            f_productos_registro.codigo_anterior = ddatos.CurrentRow.Cells(1).Value.ToString '.> PARA VALIDAR CUANDO SE ESTE GUARDANDO UN PRODUC
            f_productos_registro.tdescripcion.Text = ddatos.CurrentRow.Cells(2).Value.ToString
            f_productos_registro.tcosto.Text = ddatos.CurrentRow.Cells(9).Value.ToString
            f_productos_registro.tp1.Text = ddatos.CurrentRow.Cells(10).Value.ToString
            f_productos_registro.tp2.Text = ddatos.CurrentRow.Cells(11).Value.ToString
            f_productos_registro.tp3.Text = ddatos.CurrentRow.Cells(12).Value.ToString
            f_productos_registro.tum.Text = ddatos.CurrentRow.Cells(3).Value.ToString
            f_productos_registro.tlinea.Text = ddatos.CurrentRow.Cells(5).Value.ToString
            f_productos_registro.tlink.Text = ddatos.CurrentRow.Cells(6).Value.ToString

            'PRODUCTO POR UN SERVICIO PARA NO TENER DIFERENTES VALORES
            f_productos_registro.timpresoras.Text = ddatos.CurrentRow.Cells(25).Value.ToString
            ' Column 24 holds the default sale type, which is also used by the custom item path.
            f_productos_registro.ttipodeventapredeterminada.Text = ddatos.CurrentRow.Cells(24).Value.ToString

            'CARGAR EL VERIFICADOR DE SI LE VA O NO AL WEB

            Dim dt As DataTable = data.consultar("Select * from productos where id = '" + MySqlHelper.EscapeString(f_productos_registro.tid.Text) + "'")
            ' When no row matches the id, the checkbox, stock and printers fields keep their
            ' previous values.
            If dt.Rows.Count > 0 Then

                If Not IsDBNull(dt.Rows(0)("visibilidadenweb")) Then
                    ' Trim and ToUpper make " si" and "SI" both count as visible on the web.
                    If dt.Rows(0)("visibilidadenweb").ToString.Trim.ToUpper = "SI" Then
                        f_productos_registro.tmostrarenweb.Checked = True
                    Else
                        f_productos_registro.tmostrarenweb.Checked = False
                    End If
                Else
                    f_productos_registro.tmostrarenweb.Checked = False
                End If

                If Not IsDBNull(dt.Rows(0)("existenciasenwebmayorque")) Then
                    f_productos_registro.texistencia.Text = dt.Rows(0)("existenciasenwebmayorque").ToString
                Else
                    ' A null threshold is shown as 0.00.
                    f_productos_registro.texistencia.Text = "0.00"
                End If

                ' Cargar comandas destino
                If Not IsDBNull(dt.Rows(0)("comandar")) Then
                    ' This overwrites the value copied from column 25 above, so the database value
                    ' wins whenever the row is found.
                    f_productos_registro.timpresoras.Text = dt.Rows(0)("comandar").ToString
                Else
                    f_productos_registro.timpresoras.Text = ""
                End If

            End If

            ''''''''''''''''''''''''''''''''''''CARGAR LA FAMILIA DEL PRODUCTO 
            cargarfamilia()

            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            f_productos_registro.tcodigo.Focus()

        End If
        'KARDEX 
        If e.ColumnIndex = 28 Then
            ' sumar is called after Show but before the code and description boxes are filled.
            f_ventaskardex.Show()
            f_ventaskardex.sumar()
            ' Cell values are assigned without ToString and rely on implicit conversion to String.
            f_ventaskardex.tcodigo.Text = ddatos.CurrentRow.Cells(1).Value
            f_ventaskardex.tdescripcion.Text = ddatos.CurrentRow.Cells(2).Value

        End If

        'ELIMINAR
        If e.ColumnIndex = 29 Then
            ' Only a Yes answer deletes. The database row is deleted by the id in column 0, and
            ' then the row is removed from the grid.
            If MsgBox("Desea eliminar este producto? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                data.ejecutarcomandoOledb("delete from productos where id = '" & MySqlHelper.EscapeString(Convert.ToString(ddatos.CurrentRow.Cells(0).Value)) & "'")
                ddatos.Rows.Remove(ddatos.CurrentRow)
            End If
        End If
    End Sub

    Private Sub bbuscarlineas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbuscarlineas.Click
        ' The synthetic first entry means no filter, so every product is loaded.
        If tlinea.Text = "TODAS LAS LÍNEAS" Then
            ddatos.DataSource = data.consultar("Select * from productos")
        Else
            ddatos.DataSource = data.consultar("Select * from productos where linea = '" + MySqlHelper.EscapeString(tlinea.Text) + "'")
        End If
        tbuscar.Focus()
    End Sub


    Private Sub tcontrasena_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontrasena.TextChanged
        ' The expected text is the day, month and year joined without padding, so single-digit
        ' days and months add one digit each. Every keystroke re-checks it, and any mismatch hides
        ' the edit and delete columns again.
        If tcontrasena.Text = CStr(Date.Now.Day) & CStr(Date.Now.Month) & CStr(Date.Now.Year) Then
            ddatos.Columns(29).Visible = True
            ddatos.Columns(27).Visible = True
        Else
            ddatos.Columns(29).Visible = False
            ddatos.Columns(27).Visible = False
        End If


    End Sub
    Private Sub balerta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles balerta.Click
        ' Tells the user that the password box unlocks product deletion.
        MsgBox("Al poner la contraseña, podras eliminar los productos.", MsgBoxStyle.Information)
    End Sub

    Private Sub tlinea_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles tlinea.SelectedIndexChanged

    End Sub
End Class
