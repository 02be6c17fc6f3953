' Builds and saves an inventory adjustment or transfer document. Products enter the ddatos grid by
' barcode or from the catalog form, and sumar keeps each line's subtotal and the shared field
' total up to date. On save, bguardar takes the next operation number from correlativos. It writes
' one kardex row per grid line and one documentosemitidos header under that number, then stores
' the new counter. It also queues each code in f_menu.dactualizarproductos before asking f_menu to
' refresh stock. Because total is only set by sumar, every grid change calls sumar before the
' document can be saved.
Imports System.Data.OleDb
Imports MessagingToolkit.QRCode.Codec
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar


Public Class f_trasladosyajustes
    Dim data As New conexion
    ''' <summary>
    ''' Grand total from the last sumar call; bguardar writes it into both ventas_afectas and
    ''' totalapagar.
    ''' </summary>
    Public total As Single
    ''' <summary>
    ''' Composes the description from origin and destination; bguardar calls it first so the
    ''' header's cliente column carries the current text.
    ''' </summary>
    Public Sub descriptivo()
        tdescripcion.Text = "EMITIDO DESDE " & tdesde.Text & " DESTINADO PARA : " & tpara.Text
    End Sub
    ''' <summary>
    ''' Grid columns are 0 code, 1 quantity, 2 description, 3 unit price, 4 subtotal. Each subtotal
    ''' is rebuilt as quantity times price, e.g. 3 × 2.50 gives 7.50, and the subtotals are summed
    ''' into total.
    ''' </summary>
    Public Sub sumar()
        Dim d As Single = 0, p As Single = 0
        Dim st As Single = 0
        For Each fila As DataGridViewRow In ddatos.Rows
            d = fila.Cells(1).Value
            p = fila.Cells(3).Value
            fila.Cells(4).Value = d * p
            st += fila.Cells(4).Value

        Next
        ' With no rows the last index would be -1, so scrolling and selection are skipped; total
        ' still becomes 0.
        If ddatos.Rows.Count > 0 Then
            ddatos.FirstDisplayedScrollingRowIndex = ddatos.Rows.Count - 1
            ddatos.Rows(ddatos.Rows.Count - 1).Selected = True
        End If
        total = st
        ttotal.Text = "TOTAL : $ " & total.ToString("n2")
    End Sub
    Private Sub bitemcatalogo_Click(sender As Object, e As EventArgs) Handles bitemcatalogo.Click
        ' Closing first discards any open catalog instance so Show opens a fresh one; llamadodesde
        ' is set to "traslados" only after Show returns.
        f_productos.Close()
        f_productos.Show()
        f_productos.llamadodesde = "traslados"
    End Sub


    Private Sub f_trasladosyajustes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ttipo.Text = "ENTRADA"
        ' The UNION appends an "Otros" choice to the branch names and also drops duplicate names.
        tdesde.DataSource = data.consultar("SELECT nombre FROM sucursales UNION SELECT 'Otros' AS nombre")
        tdesde.ValueMember = "nombre"
        tdesde.DisplayMember = "nombre"

        tpara.DataSource = data.consultar("SELECT nombre FROM sucursales UNION SELECT 'Otros' AS nombre")
        tpara.ValueMember = "nombre"
        tpara.DisplayMember = "nombre"
        ' Checking this option raises its CheckedChanged handler, which fills origin and
        ' destination for the "ENTRADA" type set above.
        bajustedeinventario.Checked = True
    End Sub

    Private Sub tcodigodebarras_KeyDown(sender As Object, e As KeyEventArgs) Handles tcodigodebarras.KeyDown
        Dim a As Boolean
        Dim cantidad, p, st As Single
        Dim codigo As String
        Dim item As String
        Dim tipodeventa As String
        If e.KeyCode = Keys.Enter Then
            ' Exact-code lookup with single quotes doubled; f_menu.dconsulta serves as a scratch
            ' grid for the result.
            f_menu.dconsulta.DataSource = (data.consultar("SELECT * FROM productos WHERE codigo = '" & Replace(tcodigodebarras.Text, "'", "''") & "'"))

            If f_menu.dconsulta.RowCount > 0 Then

                ' Columns 1, 2 and 10 of the productos row are read as code, description and unit
                ' price.
                codigo = f_menu.dconsulta.Rows(0).Cells(1).Value
                item = f_menu.dconsulta.Rows(0).Cells(2).Value
                tipodeventa = "AFECTAS"
                p = f_menu.dconsulta.Rows(0).Cells(10).Value
                cantidad = 1
                ' A code already in the grid is merged: its quantity goes up by one instead of
                ' adding a row, so scanning the same code twice gives one line with quantity 2.
                For Each fdet As DataGridViewRow In ddatos.Rows
                    If fdet.Cells(0).Value.ToString = codigo Then
                        fdet.Cells(1).Value = Convert.ToSingle(fdet.Cells(1).Value) + 1
                        fdet.Cells(4).Value = Convert.ToSingle(fdet.Cells(1).Value) * p
                        a = True
                        Exit For
                    End If
                Next

                If a = False Then
                    st = p * cantidad
                    ddatos.Rows.Add(codigo, cantidad, item, p, st)
                End If
                sumar()

                tcodigodebarras.Clear()
                tcodigodebarras.Focus()
            Else
                ' The unknown code stays selected so the next scan overwrites it.
                MsgBox("Código ingresado no existe", vbCritical)
                tcodigodebarras.SelectAll()
            End If
        End If
    End Sub

    Private Sub tcodigodebarras_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tcodigodebarras.KeyPress

    End Sub

    Private Sub tcodigodebarras_TextChanged(sender As Object, e As EventArgs) Handles tcodigodebarras.TextChanged

    End Sub

    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click
        ' Compares the displayed texts; equal origin and destination stops the save with nothing
        ' written.
        If tdesde.Text = tpara.Text Then
            MsgBox("No pueden ser iguales los destinos", vbCritical)

        Else

            descriptivo()


            Dim fd As Date
            fd = "1/1/2024"

            ' Whole days from the base date in fd to today, stored with every row of this save.
            Dim fechacount As Integer = DateDiff(DateInterval.Day, fd, Date.Now.Date)
            f_menu.dconsulta.DataSource = data.consultar("Select * from correlativos where descripcion = 'operacion'")

            Dim correlativodocumento As Integer
            ' Next operation number is the stored counter (column 2) plus one; it is shared by all
            ' kardex rows and the header, and written back only after they are inserted.
            correlativodocumento = f_menu.dconsulta.Rows(0).Cells(2).Value + 1

            Dim tdocumento As String = 0
            Dim codigotipo As Integer
            ' Type name and code come from whichever option is checked; the transfer check runs
            ' last.
            If bajustedeinventario.Checked = True Then
                tdocumento = "AJUSTE DE INVENTARIOS"
                codigotipo = 16
            End If
            If btrasladodeproductos.Checked = True Then

                tdocumento = "TRASLADO"
                codigotipo = 17
            End If

            Dim nitems As Integer

            ' Rows hold distinct codes because scans merge duplicates, so this counts products
            ' rather than units.
            nitems = ddatos.Rows.Count

            Dim estado As String
            estado = "PROCESADO"
            Dim tipodocumento As String = tdocumento
            Dim codigo, item As String
            Dim cantidad, p, st As Single
            For Each fila As DataGridViewRow In ddatos.Rows
                codigo = fila.Cells(0).Value
                item = fila.Cells(2).Value
                p = fila.Cells(3).Value
                st = fila.Cells(4).Value
                cantidad = fila.Cells(1).Value


                ' One kardex row per grid line, with ttipo as inventory direction, tpor as method
                ' and "0" as reference.
                data.ejecutarcomandoOledb("Insert into kardex (fecha, fecha_count, idoperacion, tipoinventario , codigo, cantidad, descripcion, preciounitario, monto, tipodeventa, tipodocumento, doc_referencia, desde, para, metodo ) values ('" & Date.Now.Date & "', '" & fechacount & "', '" & correlativodocumento & "', '" & ttipo.Text & "', '" & Replace(codigo, "'", "''") & "', '" & cantidad & "', '" & Replace(item, "'", "''") & "', '" & p & "', '" & st & "', 'AFECTAS', '" & tdocumento & "', '0', '" & Replace(tdesde.Text, "'", "''") & "', '" & Replace(tpara.Text, "'", "''") & "', '" & Replace(tpor.Text, "'", "''") & "')")

                ' Each code is queued once in f_menu.dactualizarproductos so actualizarexistencia
                ' below can refresh its stock.
                Dim a As Boolean = False
                For Each fdetalle As DataGridViewRow In f_menu.dactualizarproductos.Rows
                    If fdetalle.Cells(0).Value.ToString = codigo Then
                        a = True
                        Exit For
                    End If

                Next
                If a = False Then
                    f_menu.dactualizarproductos.Rows.Add(codigo)
                End If

            Next

            ' Header row: the description is stored as cliente, total fills both amount fields and
            ' the document type name is stored as metodo.
            data.ejecutarcomandoOledb("Insert into documentosemitidos (fecha, fecha_count, idoperacion, tipodocumento, tipodocumento_codigo, cliente, cantidaditem, ventas_afectas, totalapagar, estado, desde, para, metodo) values ('" & Date.Now.Date & "', '" & fechacount & "', '" & correlativodocumento & "', '" & tdocumento & "', '" & codigotipo & "', '" & Replace(tdescripcion.Text, "'", "''") & "', '" & nitems & "', '" & total & "', '" & total & "', '" & estado & "', '" & Replace(tdesde.Text, "'", "''") & "', '" & Replace(tpara.Text, "'", "''") & "', '" & tipodocumento & "')")
            data.ejecutarcomandoOledb("Update correlativos set numero = '" & correlativodocumento & "' WHERE descripcion = 'operacion' ")
            f_menu.actualizarexistencia()
            MsgBox("Guardado exitosamente", vbInformation)
            If MsgBox("Desea imprimir este documento ? ", vbInformation + vbYesNo) = vbYes Then
                ' The report form receives the operation number to load the saved document.
                f_rajustesetraslados.idoperacion = correlativodocumento
                f_rajustesetraslados.Show()
            End If
            ' Reuses the new-document handler to clear the grid and reset the total.
            bnuevo.PerformClick()

        End If

    End Sub

    Private Sub bajustedeinventario_CheckedChanged(sender As Object, e As EventArgs) Handles bajustedeinventario.CheckedChanged
        bitemcatalogo.Enabled = True
        tcodigodebarras.Enabled = True
        bajustedeinventario.BackColor = Color.Cornsilk
        btrasladodeproductos.BackColor = Color.Transparent
        ' "ENTRADA" goes from "SUC1" into the current branch; "SALIDA" goes from the current
        ' branch to "Otros".
        Select Case ttipo.Text
            Case "ENTRADA"
                tdesde.Text = "SUC1"
                tpara.Text = f_menu.tsucursal.Text
            Case "SALIDA"
                tpara.Text = "Otros"
                tdesde.Text = f_menu.tsucursal.Text
        End Select
    End Sub

    Private Sub ttipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ttipo.SelectedIndexChanged
        descriptivo()
        ' Unlike the adjustment handler, "ENTRADA" here uses "Otros" as origin.
        Select Case ttipo.Text
            Case "ENTRADA"
                tdesde.Text = "Otros"
                tpara.Text = f_menu.tsucursal.Text
            Case "SALIDA"
                tpara.Text = "Otros"
                tdesde.Text = f_menu.tsucursal.Text
        End Select
        ' The method list is reloaded with only the entries whose metodo matches the chosen
        ' direction.
        tpor.DataSource = data.consultar("Select * from ajustesdeinventario where metodo = '" & ttipo.Text & "'")
        tpor.ValueMember = "descripcion"

    End Sub

    Private Sub bnuevo_Click(sender As Object, e As EventArgs) Handles bnuevo.Click
        f_menu.gactualizarexistencias.Visible = True
        ' Stock is refreshed automatically only when f_menu's setting is exactly "si".
        If f_menu.actualizarexistenciasautomatico = "si" Then
            f_menu.bactualizar.PerformClick()
        End If
        ddatos.Rows.Clear()

        tcodigodebarras.Clear()
        tdescripcion.Clear()
        tdescripcion.Focus()

        ' Runs on the empty grid, so total becomes 0 and the label shows the zero total.
        sumar()
    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Column 5 is the delete button.
        If e.ColumnIndex = 5 Then
            If MsgBox("Desea eliminar este producto? ", vbYesNo + vbInformation) = vbYes Then
                Dim cod As String
                cod = ddatos.CurrentRow.Cells(0).Value
                Dim a As Boolean = False
                ' The code is queued for stock refresh before its row is removed, so its stock is
                ' recalculated too.
                For Each fdetalle As DataGridViewRow In f_menu.dactualizarproductos.Rows
                    If fdetalle.Cells(0).Value.ToString = cod Then
                        a = True
                        Exit For
                    End If

                Next
                If a = False Then
                    f_menu.dactualizarproductos.Rows.Add(cod)
                End If
                ddatos.Rows.Remove(ddatos.CurrentRow)
            Else
                ddatos.ClearSelection()
            End If
            ' Recalculates whether the row was deleted or kept.
            sumar()
        End If
    End Sub

    ''' <summary>
    ''' Transfer mode only enables entry and swaps highlights; origin and destination are left
    ''' unchanged.
    ''' </summary>
    Private Sub btrasladodeproductos_CheckedChanged(sender As Object, e As EventArgs) Handles btrasladodeproductos.CheckedChanged
        bitemcatalogo.Enabled = True
        tcodigodebarras.Enabled = True
        bajustedeinventario.BackColor = Color.Transparent
        btrasladodeproductos.BackColor = Color.Cornsilk
    End Sub

    Private Sub tdesde_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tdesde.SelectedIndexChanged
        descriptivo()
    End Sub

    Private Sub tpara_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tpara.SelectedIndexChanged
        descriptivo()
    End Sub

    Private Sub tpor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tpor.SelectedIndexChanged
        descriptivo()
    End Sub

    Private Sub bcrearmetodo_Click(sender As Object, e As EventArgs) Handles bcrearmetodo.Click
        f_metodos.Show()
    End Sub

    Private Sub ddatos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellEndEdit
        ' After a cell edit, such as a changed quantity or price, every subtotal and the total are
        ' recomputed.
        sumar()
    End Sub
End Class
