' Lists clients or suppliers that match a search, and acts on a click in the result grid in one of
' three ways: it computes an outstanding balance and opens the payment form, it recomputes
' supplier payment balances and opens the account report form, or it builds an account statement
' in the datos_ticket grid. The statement is built from abonos and documentosemitidos rows, sorted
' by day count, and given a running balance. Printing then filters those grid rows by a day range
' into printRows and the totals fields. The print handler reads printRows using printRowIndex as a
' cursor kept between pages, so PrepararEstadoCuentaParaImpresion must run before imprimirtk. The
' modo field, CXC or CXP, chooses the client type searched and the document method and abono type
' used for balances.
Imports MySql.Data.MySqlClient
Imports System.IO.Ports
Imports System.Drawing.Printing
Public Class f_cuentasporcobraryporpagar
    ''' <summary>
    ''' Database helper: its consultar results are bound straight to grids, and ejecutarcomandoOledb
    ''' runs the update statements built below.
    ''' </summary>
    Dim data As conexion = New conexion
    ''' <summary>
    ''' Balance set by the column 7 and column 8 clicks as document pending amounts minus abonos; it
    ''' is a Single, unlike the Decimal statement totals.
    ''' </summary>
    Public saldo As Single
    ''' <summary>
    ''' Holds CXC or CXP and is matched literally in Select Case, so any other value makes searches
    ''' and balance computation do nothing.
    ''' </summary>
    Public modo As String
    Public encabezado As String
    ''' <summary>
    ''' Declared WithEvents so that pd_PrintPage handles each page; this one instance serves every
    ''' print job started from imprimirtk.
    ''' </summary>
    Private WithEvents pd As New PrintDocument
    ''' <summary>
    ''' Position in printRows of the next row to draw; it is reset before each job and advanced by
    ''' pd_PrintPage, so a job that spans pages resumes where the previous page stopped.
    ''' </summary>
    Private printRowIndex As Integer = 0
    ''' <summary>
    ''' Indexes into datos_ticket.Rows of the rows inside the chosen day range, in grid order; they
    ''' hold only while the grid is not cleared, re-sorted or refilled between preparing and
    ''' printing.
    ''' </summary>
    Private printRows As New List(Of Integer)

    ''' <summary>
    ''' Totals for the printed range, filled by PrepararEstadoCuentaParaImpresion and drawn on the
    ''' last page.
    ''' </summary>
    Private totalCargosAll As Decimal = 0D
    Private totalAbonosAll As Decimal = 0D
    Private saldoFinalAll As Decimal = 0D

    Private filtroP1 As Integer = 0
    Private filtroP2 As Integer = 0

    ''' <summary>
    ''' Resets the print state, then keeps each grid row whose cfechacount lies between p1 and p2
    ''' inclusive, sums the CARGO and ABONO amounts, and takes the saldo of the last kept row as the
    ''' final balance.
    ''' </summary>
    Private Sub PrepararEstadoCuentaParaImpresion(p1 As Integer, p2 As Integer)

        filtroP1 = p1
        filtroP2 = p2

        printRowIndex = 0
        printRows.Clear()
        totalCargosAll = 0D
        totalAbonosAll = 0D
        saldoFinalAll = 0D

        ' Returning here leaves printRows empty and all three totals at zero.
        If datos_ticket Is Nothing OrElse datos_ticket.Rows.Count = 0 Then Return

        For Each r As DataGridViewRow In datos_ticket.Rows
            If r Is Nothing OrElse r.IsNewRow Then Continue For

            ' The value stays -1 when the cell is empty, which excludes the row for any
            ' non-negative p1; a present but unparsable value becomes 0 because TryParse writes 0
            ' on failure.
            Dim fechaCount As Integer = -1
            If r.Cells("cfechacount").Value IsNot Nothing AndAlso Not IsDBNull(r.Cells("cfechacount").Value) Then
                Integer.TryParse(r.Cells("cfechacount").Value.ToString(), fechaCount)
            End If

            ' Example: with p1 = 10 and p2 = 20, a row with count 15 is kept and rows with 9 or 21
            ' are skipped.
            If fechaCount < p1 OrElse fechaCount > p2 Then Continue For

            printRows.Add(r.Index)

            Dim tipo As String = ""
            ' The type is trimmed and uppercased before comparing, so a row typed (-) Nota de C.
            ' matches neither branch below and adds to no total.
            If r.Cells("ctipo").Value IsNot Nothing Then tipo = r.Cells("ctipo").Value.ToString().Trim().ToUpper()

            Dim monto As Decimal = 0D
            If r.Cells("cmonto").Value IsNot Nothing AndAlso Not IsDBNull(r.Cells("cmonto").Value) Then
                ' Unparsable amounts count as 0, since TryParse zeroes its output on failure.
                Decimal.TryParse(r.Cells("cmonto").Value.ToString(), monto)
            End If

            Dim saldoRow As Decimal = 0D
            If r.Cells("csaldo").Value IsNot Nothing AndAlso Not IsDBNull(r.Cells("csaldo").Value) Then
                Decimal.TryParse(r.Cells("csaldo").Value.ToString(), saldoRow)
            End If

            If tipo = "CARGO" Then
                totalCargosAll += monto
            ElseIf tipo = "ABONO" Then
                totalAbonosAll += monto
            End If

            ' Overwritten on every kept row, so it ends as the running saldo of the last kept row;
            ' after the column 9 build sorts the grid, that is the latest row in range. Example:
            ' kept saldos 300 then 200 give 200.
            saldoFinalAll = saldoRow
        Next
    End Sub

    Private Sub f_cuentasporcobraryporpagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' CXC is the default, so searches and row clicks work before either mode button is
        ' pressed.
        modo = "CXC"
    End Sub

    Private Sub bcxc_Click(sender As Object, e As EventArgs) Handles bcxc.Click
        ' Clears the result grid so rows found under the other mode cannot be clicked with the new
        ' modo.
        ddatos.DataSource = Nothing
        modo = "CXC"
        bcxc.ForeColor = Color.White
        bcxc.BackColor = Color.DeepSkyBlue

        bcxp.ForeColor = Color.Black
        bcxp.BackColor = Color.Transparent
    End Sub

    Private Sub bcxp_Click(sender As Object, e As EventArgs) Handles bcxp.Click
        ddatos.DataSource = Nothing
        modo = "CXP"
        bcxp.ForeColor = Color.White
        bcxp.BackColor = Color.DeepSkyBlue

        bcxc.ForeColor = Color.Black
        bcxc.BackColor = Color.Transparent
    End Sub

    Private Sub bbuscar_Click(sender As Object, e As EventArgs) Handles bbuscar.Click, ButtonX1.Click
        ' Doubles backslashes and single quotes because the text goes inside a quoted LIKE pattern
        ' for MySQL; the % on both sides matches the text anywhere in nombre.
        Dim textoBuscar As String = tbuscar.Text.Replace("\", "\\").Replace("'", "''")
        Select Case modo
            Case "CXC"
                ddatos.DataSource = data.consultar("Select * from clientes where tipo = 'CLIENTE' AND nombre like '%" & textoBuscar & "%' order by nombre")
            Case "CXP"
                ddatos.DataSource = data.consultar("Select * from clientes where tipo = 'PROVEEDOR' AND nombre like '%" & textoBuscar & "%' order by nombre")
        End Select
    End Sub

    ''' <summary>
    ''' Acts only on clicks in columns 7, 8 and 9 of the result grid, and reads the client from
    ''' CurrentRow rather than from e.RowIndex.
    ''' </summary>
    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        If e.RowIndex < 0 Then Return
        If ddatos.CurrentRow Is Nothing Then Return

        ' The pending amount of each document is totalapagar minus all five fp_ payment fields;
        ' these are summed over the client's documents and reduced by the abonos. Example: a total
        ' of 500 with 200 paid in cash leaves 300, and abonos of 100 give saldo 200.
        If e.ColumnIndex = 7 Then
            Dim ingresos As Single = 0
            Dim abonado As Single = 0
            saldo = 0
            Dim codcliente As Integer = CInt(ddatos.CurrentRow.Cells(0).Value)
            '#SALDO ANTERIOR
            Select Case modo
                Case "CXC"
                    ' f_menu.dconsulta serves as a scratch grid: each query replaces its data
                    ' source and the loop that follows reads its rows, so each loop must run
                    ' before the next query.
                    f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where cliente_id = '" & codcliente & "' and metodo = 'VENTA'")
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        If r.IsNewRow Then Continue For
                        ingresos += CSng(r.Cells.Item("totalapagar").Value) _
                    - (CSng(r.Cells.Item("fp_efectivo").Value) + CSng(r.Cells.Item("fp_cheque").Value) + CSng(r.Cells.Item("fp_tarjeta").Value) + CSng(r.Cells.Item("fp_transferencia").Value) + CSng(r.Cells.Item("fp_otros").Value))
                    Next
                    f_menu.dconsulta.DataSource = data.consultar("Select * from abonos where idcliente = '" & codcliente & "' and tipo = 'CXC'")
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        If r.IsNewRow Then Continue For
                        ' Column 8 of abonos, read by position, is taken as the paid amount.
                        abonado += CSng(r.Cells.Item(8).Value)
                    Next

                    saldo = ingresos - abonado

                Case "CXP"
                    f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where cliente_id = '" & codcliente & "' and metodo = 'COMPRA'")
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        If r.IsNewRow Then Continue For
                        ingresos += CSng(r.Cells.Item("totalapagar").Value) _
                    - (CSng(r.Cells.Item("fp_efectivo").Value) + CSng(r.Cells.Item("fp_cheque").Value) + CSng(r.Cells.Item("fp_tarjeta").Value) + CSng(r.Cells.Item("fp_transferencia").Value) + CSng(r.Cells.Item("fp_otros").Value))
                    Next
                    f_menu.dconsulta.DataSource = data.consultar("Select * from abonos where idcliente = '" & codcliente & "' and tipo = 'CXP'")
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        If r.IsNewRow Then Continue For
                        abonado += CSng(r.Cells.Item(8).Value)
                    Next

                    saldo = ingresos - abonado

            End Select

            f_abonos.Show()
            f_abonos.modo = modo
            f_abonos.ttitulo.Text = modo

            f_abonos.tidcliente.Text = ddatos.CurrentRow.Cells(0).Value.ToString
            f_abonos.tnombre.Text = ddatos.CurrentRow.Cells(1).Value.ToString
            f_abonos.tsaldoanterior.Text = CStr(saldo)

            ' Both totals start at zero, so tsaldo shows the same value as the previous balance
            ' when the payment form opens.
            Dim totalabonos As Single = 0
            Dim cargos As Single = 0

            f_abonos.tabonos.Text = totalabonos.ToString("N2")
            f_abonos.tcargos.Text = cargos.ToString("N2")
            f_abonos.tsaldo.Text = (saldo + cargos - totalabonos).ToString("N2")

        End If

        ' Computes the same balance as column 7, but for CXP a document with tipodocumento_codigo
        ' 05 subtracts its full totalapagar, and each supplier abono row is rewritten with its
        ' running balances before the report form opens.
        If e.ColumnIndex = 8 Then
            Dim ingresos As Single = 0
            Dim abonado As Single = 0
            saldo = 0
            Dim codcliente As Integer = CInt(ddatos.CurrentRow.Cells(0).Value)
            '#SALDO ANTERIOR
            Select Case modo
                Case "CXC"
                    f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where cliente_id = '" & codcliente & "' and metodo = 'VENTA'")
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        If r.IsNewRow Then Continue For
                        ingresos += CSng(r.Cells.Item("totalapagar").Value) _
                    - (CSng(r.Cells.Item("fp_efectivo").Value) + CSng(r.Cells.Item("fp_cheque").Value) + CSng(r.Cells.Item("fp_tarjeta").Value) + CSng(r.Cells.Item("fp_transferencia").Value) + CSng(r.Cells.Item("fp_otros").Value))
                    Next
                    f_menu.dconsulta.DataSource = data.consultar("Select * from abonos where idcliente = '" & codcliente & "' and tipo = 'CXC'")
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        If r.IsNewRow Then Continue For
                        abonado += CSng(r.Cells.Item(8).Value)
                    Next

                    saldo = ingresos - abonado

                Case "CXP"
                    f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where cliente_id = '" & codcliente & "' and metodo = 'COMPRA'")
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        If r.IsNewRow Then Continue For
                        ' Example: a 05 document of 40 after a document leaving 300 pending gives
                        ' ingresos 260.
                        If r.Cells.Item("tipodocumento_codigo").Value.ToString = "05" Then
                            ingresos -= CSng(r.Cells.Item("totalapagar").Value)
                        Else
                            ingresos += CSng(r.Cells.Item("totalapagar").Value) _
                        - (CSng(r.Cells.Item("fp_efectivo").Value) + CSng(r.Cells.Item("fp_cheque").Value) + CSng(r.Cells.Item("fp_tarjeta").Value) + CSng(r.Cells.Item("fp_transferencia").Value) + CSng(r.Cells.Item("fp_otros").Value))
                        End If
                    Next

                    'SI EXISTE UN ABONO DEL CLIENTE YA PAGADO SE OBTENDRA EL SALDO
                    f_menu.dconsulta.DataSource = data.consultar("Select * from abonos where idcliente = '" & codcliente & "' and tipo = 'CXP'")
                    ' cal_saldo carries the balance before each abono, and rows are taken in the
                    ' order the query returns them. Example: ingresos 300 with abonos of 100 then
                    ' 50 store 300 and 200, then 200 and 150.
                    Dim cal_saldo As Single = ingresos
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        If r.IsNewRow Then Continue For
                        Dim saldo_anterior_Aux As Single = cal_saldo
                        abonado += CSng(r.Cells.Item(8).Value)
                        cal_saldo = ingresos - abonado

                        Dim sqlstm As String = "Update abonos set " &
                                  "saldo_anterior = '" & saldo_anterior_Aux & "', " &
                                  "saldo = '" & cal_saldo & "' " &
                                "where id = '" & r.Cells(0).Value & "'"
                        ' One update runs per abono row, keyed by the id in its first column.
                        data.ejecutarcomandoOledb(sqlstm)
                    Next

                    saldo = ingresos - abonado

            End Select

            encabezado = "ESTADO DE CUENTA POR " & modo & " DE : " & ddatos.CurrentRow.Cells(1).Value.ToString
            ' The header text is saved to encabezadoreportes in datosgenerales, with the same
            ' escaping as the search text.
            data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" & encabezado.Replace("\", "\\").Replace("'", "''") & "'")
            Dim idcliente As Integer = CInt(ddatos.CurrentRow.Cells(0).Value)
            ' These fields are set before Show, so they already hold these values if the form
            ' reads them when it loads.
            f_cxc.tipo = modo
            f_cxc.llamadodesde = "otros"
            f_cxc.idcliente = idcliente
            f_cxc.Show()

        End If

        ' Builds the statement in datos_ticket: abonos become ABONO rows, documents with an unpaid
        ' difference become charge rows, then the grid is sorted by day count and each row gets a
        ' running saldo.
        If e.ColumnIndex = 9 Then
            datos_ticket.Rows.Clear()

            Dim fecha As String = ""
            Dim headerfechacount As String = ""
            Dim tipo As String = ""
            Dim referencia As String = ""
            Dim monto As Decimal = 0

            Dim fecha_2 As String = ""
            Dim fp_efectivo As Decimal = 0
            Dim fp_cheque As Decimal = 0
            Dim fp_tarjeta As Decimal = 0
            Dim fp_transferencia As Decimal = 0
            Dim fp_otros As Decimal = 0
            Dim totalapagar As Decimal = 0
            Dim tipodocumento_codigo As String = ""
            Dim referencia_2 As String = ""
            ' Documents go in before the payments, so that a day's charge comes before that day's payments.
            Dim cargos As Integer = 0

            f_menu.dconsulta.DataSource = data.consultar("Select fecha, fecha_count, doc_referencia, abono from abonos where idcliente = '" & ddatos.CurrentRow.Cells(0).Value & "'")
            For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                If r.IsNewRow Then Continue For
                fecha = r.Cells(0).Value.ToString
                headerfechacount = r.Cells(1).Value.ToString
                tipo = "ABONO"
                referencia = r.Cells(2).Value.ToString
                monto = If(IsDBNull(r.Cells(3).Value), 0D, CDec(r.Cells(3).Value))
                ' Val turns fecha_count into a number, so column 1 sorts numerically; only five
                ' values are given, and the saldo cell is filled after sorting.
                datos_ticket.Rows.Add(fecha, Val(headerfechacount), tipo, referencia, monto)
            Next

            f_menu.dconsulta.DataSource = data.consultar("Select fecha, fecha_count, numerodecontrol, fp_efectivo, fp_cheque, fp_tarjeta, fp_transferencia, fp_otros, totalapagar, tipodocumento_codigo from documentosemitidos where cliente_id = '" & ddatos.CurrentRow.Cells(0).Value & "'")
            For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                If r.IsNewRow Then Continue For
                fp_efectivo = If(IsDBNull(r.Cells(3).Value), 0D, CDec(r.Cells(3).Value))
                fp_cheque = If(IsDBNull(r.Cells(4).Value), 0D, CDec(r.Cells(4).Value))
                fp_tarjeta = If(IsDBNull(r.Cells(5).Value), 0D, CDec(r.Cells(5).Value))
                fp_transferencia = If(IsDBNull(r.Cells(6).Value), 0D, CDec(r.Cells(6).Value))
                fp_otros = If(IsDBNull(r.Cells(7).Value), 0D, CDec(r.Cells(7).Value))
                Dim suma_pagos As Decimal = fp_efectivo + fp_cheque + fp_tarjeta + fp_transferencia + fp_otros

                totalapagar = If(IsDBNull(r.Cells(8).Value), 0D, CDec(r.Cells(8).Value))

                ' Only documents whose total differs from what was paid at issue get a row.
                ' Example: a total of 500 with payments of 500 gives 0 and is skipped.
                Dim diferencia As Decimal = totalapagar - suma_pagos

                If diferencia <> 0 Then
                    fecha_2 = r.Cells(0).Value.ToString
                    headerfechacount = r.Cells(1).Value.ToString
                    referencia_2 = r.Cells(2).Value.ToString
                    tipodocumento_codigo = r.Cells(9).Value.ToString

                    ' Code 05 rows are labeled (-) Nota de C. and their difference is negated, so
                    ' adding them to the running saldo lowers it. Example: an unpaid 05 total of
                    ' 40 is stored as -40.
                    If tipodocumento_codigo = "05" Then
                        tipo = "(-) Nota de C."
                        diferencia = -diferencia
                    Else
                        tipo = "CARGO"
                    End If

                    monto = diferencia
                    datos_ticket.Rows.Insert(cargos, fecha_2, Val(headerfechacount), tipo, referencia_2, monto)
                    cargos += 1
                End If


            Next

            ' Ordenar el DataGridView por la columna de fecha en orden ascendente
            datos_ticket.Sort(datos_ticket.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

            ' Calcular y asignar el saldo en cada fila (después de ordenar)
            Dim saldoAcumulado As Decimal = 0
            For Each fila As DataGridViewRow In datos_ticket.Rows
                If fila.IsNewRow Then Continue For

                ' DBNull amounts count as 0.
                Dim montoFila As Decimal = If(IsDBNull(fila.Cells(4).Value), 0D, CDec(fila.Cells(4).Value))
                Dim tipoFila As String = fila.Cells(2).Value.ToString

                ' Charge and credit-note amounts are added, since the credit notes already carry a
                ' negative sign; any other type is treated as a payment and subtracted. Example:
                ' CARGO 300 then ABONO 100 give saldos 300 and 200.
                If tipoFila = "CARGO" OrElse tipoFila = "(-) Nota de C." Then
                    saldoAcumulado += montoFila
                Else
                    saldoAcumulado -= montoFila
                End If

                fila.Cells(5).Value = saldoAcumulado
            Next

            tcodigocliente.Text = ddatos.CurrentRow.Cells(0).Value.ToString
            tnombrecliente.Text = ddatos.CurrentRow.Cells(1).Value.ToString

            If datos_ticket.Rows.Count > 0 Then
                ' Scrolls so that the last row, which holds the final balance, is visible.
                datos_ticket.FirstDisplayedScrollingRowIndex = datos_ticket.Rows.Count - 1
                ' 2) Última fila "real"
                Dim lastIndex As Integer = datos_ticket.Rows.Count - 1
                ' Si tu DataGridView está en modo "AllowUserToAddRows = True", la última fila puede ser la de "nueva fila"
                If datos_ticket.AllowUserToAddRows Then
                    lastIndex -= 1
                End If
                ' Returning here skips only the formatting; the statement is already built.
                If lastIndex < 0 Then Return

                ' 3) Formato del monto (col 4) y del saldo (col 5)
                Dim c As DataGridViewCell = datos_ticket.Rows(lastIndex).Cells(4)
                c.Style.Format = "N2"
                c.Style.BackColor = Color.Empty
                c.Style.Font = datos_ticket.Font      ' fuerza la fuente del grid

                ' resaltar el saldo en amarillo

                c = datos_ticket.Rows(lastIndex).Cells(5)
                c.Style.Format = "N2"
                c.Style.BackColor = Color.Yellow
                c.Style.Font = New Font(datos_ticket.Font, FontStyle.Bold)

            End If

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub datos_ticket_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles datos_ticket.CellContentClick
    End Sub

    ''' <summary>
    ''' Prints the rows chosen by PrepararEstadoCuentaParaImpresion; nothing happens when the grid
    ''' has no rows or the dialog is cancelled.
    ''' </summary>
    Public Sub imprimirtk()
        If datos_ticket Is Nothing OrElse datos_ticket.Rows.Count = 0 Then Return

        Dim ppvp As New PrintDialog
        ppvp.Document = pd

        If ppvp.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Resetting the cursor lets a repeated print start again from the first row.
            printRowIndex = 0

            Try
                ' PaperSize takes hundredths of an inch, so this requests a 3.15 by 12 inch page;
                ' if setting it throws, the empty Catch keeps the printer's default size.
                pd.DefaultPageSettings.PaperSize = New PaperSize("Ticket80", 315, 1200) 'Tamaño de papel

            Catch

            End Try

            ' Margenes
            pd.DefaultPageSettings.Margins = New Margins(5, 5, 5, 5)
            ' Print raises PrintPage once per page until a handler sets HasMorePages to False.
            pd.Print()

        End If
    End Sub

    ''' <summary>
    ''' Draws one page: the header, the client, the column titles, then as many statement rows as
    ''' fit, and on the final page the totals and the footer.
    ''' </summary>
    Private Sub pd_PrintPage(sender As Object, e As PrintPageEventArgs) Handles pd.PrintPage

        Using fontTitulo As New Font("Consolas", 8, FontStyle.Regular), fontHeader As New Font("Consolas", 8, FontStyle.Bold), fmtRight As New StringFormat() With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Near}

        Dim x As Integer = e.MarginBounds.Left
        Dim y As Integer = e.MarginBounds.Top
        ' The line height is the font height plus 2 units, and every drawn line advances y by it.
        Dim lh As Integer = CInt(fontTitulo.GetHeight(e.Graphics)) + 2

        ' Seven lines are reserved so the three totals, the separator and the footer fit under the
        ' last row. Example: with lh 15, rows stop once y is within 105 units of the bottom
        ' margin.
        Dim bottomLimit As Integer = e.MarginBounds.Bottom - (lh * 7) ' reserva para totales + gracias
        ' Encabezado básico (puedes personalizar)
        e.Graphics.DrawString("ESTADO DE CUENTA", fontHeader, Brushes.Black, x, y) : y += lh
        e.Graphics.DrawString("Fecha: " & Date.Now.ToString("dd/MM/yyyy HH:mm"), fontTitulo, Brushes.Black, x, y) : y += lh

        '---------- CLIENTE + contenido del grid ----------

        ' Cliente
        If ddatos IsNot Nothing AndAlso ddatos.CurrentRow IsNot Nothing Then
            e.Graphics.DrawString("Codigo : " & tcodigocliente.Text, fontTitulo, Brushes.Black, x, y) : y += lh
            e.Graphics.DrawString(tnombrecliente.Text, fontTitulo, Brushes.Black, x, y) : y += lh
        End If

        e.Graphics.DrawString(New String("-"c, 40), fontTitulo, Brushes.Black, x, y) : y += lh

        ' Encabezado tabla
        e.Graphics.DrawString("FECHA", fontHeader, Brushes.Black, x, y)
        e.Graphics.DrawString("TIPO", fontHeader, Brushes.Black, x + 55, y)

        ' MONTO and SALDO are right-aligned in 70-unit boxes starting at x+110 and x+190, matching
        ' the row cells drawn below.
        e.Graphics.DrawString("MONTO", fontHeader, Brushes.Black, New RectangleF(x + 110, y, 70, lh), fmtRight)
        e.Graphics.DrawString("SALDO", fontHeader, Brushes.Black, New RectangleF(x + 190, y, 70, lh), fmtRight)

        y += lh
        e.Graphics.DrawString(New String("-"c, 40), fontTitulo, Brushes.Black, x, y) : y += lh

        ' Filas de detalle (con recorte automático)
        If printRows Is Nothing OrElse printRows.Count = 0 Then
            e.Graphics.DrawString("No hay movimientos en el rango seleccionado.", fontTitulo, Brushes.Black, x, y) : y += lh
            e.HasMorePages = False
            Exit Sub
        End If

        While printRowIndex < printRows.Count

            Dim rowIndex As Integer = printRows(printRowIndex)
            ' printRows holds grid indexes, so the grid must still hold the same rows as when they
            ' were prepared.
            Dim row As DataGridViewRow = datos_ticket.Rows(rowIndex)

            Dim fecha As String = ""
            If row.Cells("cfecha").Value IsNot Nothing AndAlso row.Cells("cfecha").Value.ToString <> "" Then
                fecha = CDate(row.Cells("cfecha").Value).ToString("dd/MM")
            End If

            Dim tipo As String = ""
            If row.Cells("ctipo").Value IsNot Nothing Then tipo = row.Cells("ctipo").Value.ToString()

            Dim referencia As String = ""
            If row.Cells("creferencia").Value IsNot Nothing Then referencia = row.Cells("creferencia").Value.ToString()

            Dim monto As Decimal = 0D
            If row.Cells("cmonto").Value IsNot Nothing AndAlso Not IsDBNull(row.Cells("cmonto").Value) Then
                monto = CDec(row.Cells("cmonto").Value)
            End If

            Dim saldoRow As Decimal = 0
            If row.Cells("csaldo").Value IsNot Nothing AndAlso Not IsDBNull(row.Cells("csaldo").Value) Then
                saldoRow = CDec(row.Cells("csaldo").Value)
            End If

            e.Graphics.DrawString(fecha, fontTitulo, Brushes.Black, x, y)
            e.Graphics.DrawString(tipo, fontTitulo, Brushes.Black, x + 55, y)

            ' MONTO / SALDO ALINEADOS A LA DERECHA
            Dim rMonto As New RectangleF(x + 110, y, 70, lh)
            Dim rSaldoPos As New RectangleF(x + 190, y, 70, lh)
            e.Graphics.DrawString(monto.ToString("0.00"), fontTitulo, Brushes.Black, rMonto, fmtRight)
            e.Graphics.DrawString(saldoRow.ToString("0.00"), fontTitulo, Brushes.Black, rSaldoPos, fmtRight)

            ' Each entry takes three lines: the values, the reference and a separator.
            y += lh

            ' Referencia truncada a 32 caracteres
            If referencia.Length > 32 Then referencia = referencia.Substring(0, 32) & "..."
            e.Graphics.DrawString("Ref: " & referencia, fontTitulo, Brushes.Black, x, y) : y += lh

            e.Graphics.DrawString(New String("-"c, 40), fontTitulo, Brushes.Black, x, y) : y += lh

            ' Advanced before the page check so that the row just drawn is not repeated on the
            ' next page.
            printRowIndex += 1

            ' The check runs after each row, so the last row on a page may begin just above
            ' bottomLimit; the reserve keeps room below it.
            If y >= bottomLimit Then
                e.HasMorePages = True
                Exit Sub
            End If
        End While

        ' Totales
        e.Graphics.DrawString("TOTAL CARGOS: " & totalCargosAll.ToString("0.00"),
                          fontHeader, Brushes.Black, x, y) : y += lh
        ' The totals come from the preparation step rather than from the rows drawn, so they cover
        ' the whole range even when it spans pages.
        e.Graphics.DrawString("TOTAL ABONOS: " & totalAbonosAll.ToString("0.00"),
                          fontHeader, Brushes.Black, x, y) : y += lh
        e.Graphics.DrawString("SALDO FINAL : " & saldoFinalAll.ToString("0.00"),
                          fontHeader, Brushes.Black, x, y) : y += lh

        e.Graphics.DrawString(New String("-"c, 40), fontTitulo, Brushes.Black, x, y) : y += lh
        e.Graphics.DrawString("** DOCUMENTO DE CORTESIA **", fontTitulo, Brushes.Black, x, y)

        ' Ends the job after the totals page.
        e.HasMorePages = False
        End Using
    End Sub

    ''' <summary>
    ''' Converts both date pickers to whole-day counts from a fixed reference date so that they
    ''' compare with the cfechacount values in the grid; the range is inclusive at both ends.
    ''' </summary>
    Private Sub bimprimirestadodecuenta_Click(sender As Object, e As EventArgs) Handles bimprimirestadodecuenta.Click
        ' CDate reads this string using the current culture's date order.
        Dim fecha_fija As Date = CDate("01/01/2024")
        ' Example: a tdesde 10 days after the reference date gives p1 = 10.
        Dim p1 As Integer = CInt(DateAndTime.DateDiff(DateInterval.Day, fecha_fija, tdesde.Value))
        Dim p2 As Integer = CInt(DateAndTime.DateDiff(DateInterval.Day, fecha_fija, thasta.Value))

        If MsgBox("¿Desea imprimir el estado de cuenta?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Imprimir") = MsgBoxResult.Yes Then
            ' Preparation must come first, since imprimirtk prints only what it leaves in
            ' printRows and the totals.
            PrepararEstadoCuentaParaImpresion(p1, p2)
            imprimirtk()
        End If
    End Sub

End Class
