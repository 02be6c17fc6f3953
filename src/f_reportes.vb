Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing


Public Class f_reportes
    Public idcaja As String = ""
    ''' <summary>
    ''' Rebuilt as idcaja + "-" + nombrecaja before abonos are queried, because the caja column of
    ''' abonos is matched against that combined "id-nombre" text and not against the bare id.
    ''' </summary>
    Public idcaja_nombre As String = ""
    ''' <summary>
    ''' Filled only from the Kardex branch of tsucursal_SelectedIndexChanged, by splitting the
    ''' selected tfiltro item on "-".
    ''' </summary>
    Public idproducto As String
    Public idvendedor As String
    Public idproveedor As String

    ''' <summary>
    ''' Name half of the selected "id-nombre" caja item, printed on the arqueo ticket and used to
    ''' build idcaja_nombre.
    ''' </summary>
    Public nombrecaja As String
    Public nombrevendedor As String
    Public nombreproveedor As String

    ''' <summary>
    ''' Single connection helper shared by every query in the form: consultar returns a DataTable
    ''' for a SELECT, and ejecutarcomandoOledb runs UPDATE, INSERT and DELETE statements.
    ''' </summary>
    Public data As New conexion
    Public idcliente As String
    ''' <summary>
    ''' Either "CXC" or "CXP", handed to f_cxc.tipo so one statement form can serve both receivables
    ''' and payables.
    ''' </summary>
    Public modo As String
    ''' <summary>
    ''' Whole days from fechainicio to the start date picker, compared against fecha_count columns.
    ''' For example, a start date 10 days after fechainicio gives desde = 10.
    ''' </summary>
    Public desde As Integer
    ''' <summary>
    ''' Same day count as desde, taken from the end date picker. Both bounds are inclusive in the
    ''' queries (&gt;= desde and &lt;= hasta).
    ''' </summary>
    Public hasta As Integer
    ''' <summary>
    ''' Base date for the day counts in desde and hasta. The string is converted to a Date when the
    ''' form is created, and because its day and month are equal, the result does not depend on the
    ''' culture's day/month order.
    ''' </summary>
    Public fechainicio As Date = "1/1/2024"
    ''' <summary>
    ''' Row cursor into darqueo for pdTicket_PrintPage. It lives outside the handler so each page
    ''' resumes where the previous one stopped. It is reset to 0 before each print or preview and
    ''' after the last page.
    ''' </summary>
    Private rowIndex As Integer = 0

    ''' <summary>
    ''' Escapes text for embedding inside a single-quoted SQL literal: each backslash is doubled and
    ''' each quote is doubled. For example, AB'C becomes AB''C and A\B becomes A\\B. Nothing becomes
    ''' "" so callers never concatenate a null.
    ''' </summary>
    Private Function textosql(valor As String) As String
        If valor Is Nothing Then Return ""
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Recomputes a running stock balance for one product and writes it into each kardex row.
    ''' Imprimir Kardex calls it just before f_rkardex opens, so the report shows fresh saldos. The
    ''' rows are loaded into the shared grid f_menu.dconsulta and walked in the order the query
    ''' returns them, and that order decides each row's balance.
    ''' </summary>
    Public Sub saldosparakardex()
       

        Dim idproducto As String
        idproducto = tfiltro.SelectedValue
        f_menu.dconsulta.DataSource = data.consultar("Select * from kardex where codigo = '" + textosql(idproducto) + "'")
        Dim cantidad As Single = 0
        Dim ingresos1 As Single = 0
        Dim ingresos2 As Single = 0
        Dim ingresos3 As Single = 0
        Dim ingresos4 As Single = 0
        Dim ingresos5 As Single = 0
        Dim egresos1 As Single = 0
        Dim egresos2 As Single = 0
        Dim egresos3 As Single = 0
        Dim egresos4 As Single = 0
        Dim egresos5 As Single = 0
        Dim saldos As Single = 0
        ' Column positions are fixed by the kardex table layout: 0 is the row id, 6 is the
        ' quantity, and 13 and 14 hold branch names. The totals below accumulate across rows, so
        ' each written saldo reflects every earlier row.
        For Each r As DataGridViewRow In f_menu.dconsulta.Rows
            cantidad = r.Cells(6).Value

            ' A quantity counts as an ingreso for the branch named in column 14. Only SUC1 to SUC5
            ' are recognised, and any other value adds nothing.
            Select Case r.Cells(14).Value
                Case "SUC1"
                    ingresos1 = ingresos1 + cantidad
                Case "SUC2"
                    ingresos2 = ingresos2 + cantidad
                Case "SUC3"
                    ingresos3 = ingresos3 + cantidad
                Case "SUC4"
                    ingresos4 = ingresos4 + cantidad
                Case "SUC5"
                    ingresos5 = ingresos5 + cantidad
            End Select

            ' The same row also counts as an egreso for the branch in column 13. A row naming a
            ' SUC branch in both columns adds the quantity to both sides, so it leaves the overall
            ' balance unchanged. For example, moving 4 from SUC1 to SUC2 adds 4 and subtracts 4.
            Select Case r.Cells(13).Value
                Case "SUC1"
                    egresos1 = egresos1 + cantidad
                Case "SUC2"
                    egresos2 = egresos2 + cantidad
                Case "SUC3"
                    egresos3 = egresos3 + cantidad
                Case "SUC4"
                    egresos4 = egresos4 + cantidad
                Case "SUC5"
                    egresos5 = egresos5 + cantidad

            End Select
            ' The balance is total ingresos minus total egresos over all five branches, rounded to
            ' 2 decimals. For example, rows of +5 into SUC1 and then 2 out of SUC3 give saldos of
            ' 5 and then 3.
            saldos = Math.Round(((ingresos1 + ingresos2 + ingresos3 + ingresos4 + ingresos5) - (egresos1 + egresos2 + egresos3 + egresos4 + egresos5)), 2)

            ' One UPDATE per grid row, keyed on the id in cell 0. A product with N kardex rows
            ' therefore issues N commands.
            data.ejecutarcomandoOledb("Update kardex set saldos = '" & saldos & "' where id = '" & r.Cells(0).Value & "'")
        Next
    End Sub

    ''' <summary>
    ''' Sets the form up for the receivables (CXC) statement and fills tfiltro with client names.
    ''' The Imprimir CXC case later looks the client up by the name shown in tfiltro.Text.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles tcxc.CheckedChanged
        bimprimirenticket.Visible = False
        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = True
        lsucursales.Text = "Sucursales (N/A)"
        bimprimir.Text = "Imprimir CXC"

        ' The binding must be removed before Items is edited, because WinForms rejects changes to
        ' Items while a DataSource is set. tcodigo_TextChanged may have left a DataTable bound.
        tfiltro.DataSource = Nothing
        Dim tdatos As DataTable = data.consultar("SELECT * FROM clientes WHERE tipo = 'CLIENTE'")
        tfiltro.Items.Clear()
        tfiltro.Items.Add("INCLUIR TODOS")

        For Each r As DataRow In tdatos.Rows
            tfiltro.Items.Add(r("nombre").ToString())
        Next

        tfiltro.SelectedIndex = 0
        tfiltro.DisplayMember = "id"
        tfiltro.ValueMember = "id"

        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
        lfiltro.Text = "Selecciona el cliente"
    End Sub

    ''' <summary>
    ''' Payables (CXP) setup: the same name-only list as CXC, but built from PROVEEDOR rows, with
    ''' the branch selector disabled.
    ''' </summary>
    Private Sub tcxp_CheckedChanged(sender As Object, e As EventArgs) Handles tcxp.CheckedChanged
        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = True
        thasta.Enabled = True
        bimprimir.Text = "Imprimir CXP"
        tsucursal.Enabled = False
        lsucursales.Text = "Sucursales (N/A)"

        bimprimir.Text = "Imprimir CXP"


        tfiltro.DataSource = Nothing
        Dim tdatos As DataTable = data.consultar("SELECT * FROM clientes WHERE tipo = 'PROVEEDOR'")
        tfiltro.Items.Clear()
        tfiltro.Items.Add("INCLUIR TODOS")

        For Each r As DataRow In tdatos.Rows
            tfiltro.Items.Add(r("nombre").ToString())
        Next

        tfiltro.SelectedIndex = 0
        tfiltro.DisplayMember = "id"
        tfiltro.ValueMember = "id"

        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
        lfiltro.Text = "Selecciona el cliente"
    End Sub

    ''' <summary>
    ''' Single-caja report setup. The date pickers are disabled, and tfiltro lists the branch's
    ''' active cajas as "id-nombre" strings, which bimprimir_Click later splits on "-".
    ''' </summary>
    Private Sub tcajageneral_CheckedChanged(sender As Object, e As EventArgs) Handles tcajageneral.CheckedChanged
        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = False
        thasta.Enabled = False

        tfiltro.DataSource = Nothing
        ' Only cajas marked ACTIVA for the branch currently in tsucursal are listed. Changing the
        ' branch later rebuilds this list through tsucursal_SelectedIndexChanged, and that rebuild
        ' has no estado filter.
        Dim tdatos As DataTable = data.consultar("SELECT * FROM caja WHERE sucursal = '" + textosql(tsucursal.Text) + "' AND estado = 'ACTIVA'")
        tfiltro.Items.Clear()
        tfiltro.Items.Add("INCLUIR TODOS")

        For Each r As DataRow In tdatos.Rows
            ' The "id-nombre" format is what every later Split("-") relies on. A caja name that
            ' itself contains "-" would have only its text before that dash read as nombrecaja.
            tfiltro.Items.Add(r("id").ToString() + "-" + r("nombre").ToString())

        Next

        tfiltro.SelectedIndex = 0


        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
        lfiltro.Text = "Selecciona la caja"
        ' The button caption doubles as the mode key. bimprimir_Click,
        ' tsucursal_SelectedIndexChanged and ImprimirTicketKardex_DefaultPrinter all Select Case
        ' on this exact text, so changing a caption string changes which branch runs.
        bimprimir.Text = "Imprimir Caja"
        tsucursal.Enabled = True
        lsucursales.Text = "Sucursales"
        bimprimir.Text = "Imprimir Caja"


    End Sub

    ''' <summary>
    ''' Inventory setup. This mode shows the ticket button, whose Imprimir Inventarios branch
    ''' filters productos.linea by the line description chosen here.
    ''' </summary>
    Private Sub tinventario_CheckedChanged(sender As Object, e As EventArgs) Handles tinventario.CheckedChanged
        bimprimirenticket.Visible = True

        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = False
        thasta.Enabled = False
        tsucursal.Enabled = True
        tfiltro.Enabled = True

        bimprimir.Text = "Imprimir Inventarios"
        lfiltro.Text = "Selecciona la linea"


        tfiltro.DataSource = Nothing
        ' Lines are listed by description, not id, because the ticket query compares
        ' productos.linea with tfiltro.Text.
        Dim tdatos As DataTable = data.consultar("SELECT * FROM productos_linea order by descripcion")

        tfiltro.Items.Clear()
        tfiltro.Items.Add("INCLUIR TODOS")

        For Each r As DataRow In tdatos.Rows
            tfiltro.Items.Add(r("descripcion").ToString())

        Next

        tfiltro.SelectedIndex = 0
        tfiltro.DisplayMember = "id"
        tfiltro.ValueMember = "id"
    End Sub

    Private Sub tkardex_CheckedChanged(sender As Object, e As EventArgs) Handles tkardex.CheckedChanged
        ' CheckedChanged fires both when the button is checked and when it is unchecked, so the
        ' guard opens f_rkardex1 only on the checked transition.
        If tkardex.Checked Then f_rkardex1.Show()

        bimprimirenticket.Visible = False
        lcodigo.Visible = True
        tcodigo.Visible = True
        bimprimir.Text = "Imprimir Kardex"
        lfiltro.Text = "Selecciona el Codigo "
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = False
        tfiltro.Enabled = True

        tfiltro.DataSource = Nothing
        tfiltro.Items.Clear()
        tfiltro.Items.Add("INCLUIR TODOS")
        tfiltro.SelectedIndex = 0

        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList

    End Sub

    ''' <summary>
    ''' Sales report setup. Vendors are listed as "id-nombre", and the Ventas case of
    ''' bimprimir_Click splits the selected item to fill idvendedor and nombrevendedor.
    ''' </summary>
    Private Sub tventas_CheckedChanged(sender As Object, e As EventArgs) Handles tventas.CheckedChanged
        bimprimirenticket.Visible = True

        lcodigo.Visible = False
        tcodigo.Visible = False
        bimprimir.Text = "Imprimir Ventas"
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = True
        tfiltro.Enabled = True
        lfiltro.Text = "Selecciona Vendedor"
        tfiltro.DataSource = Nothing

        Dim tdatos As DataTable = data.consultar("SELECT * FROM clientes WHERE tipo = 'VENDEDOR' order by id")
        tfiltro.Items.Clear()
        tfiltro.Items.Add("INCLUIR TODOS")

        For Each r As DataRow In tdatos.Rows
            tfiltro.Items.Add(r("id").ToString() + "-" + r("nombre").ToString())

        Next

        tfiltro.SelectedIndex = 0


        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
        If tfiltro.SelectedIndex > 0 Then

            Dim idcaja As String = tfiltro.SelectedItem.ToString()
            nombrevendedor = idcaja.Split(New [Char]() {"-"c})(1)
            idvendedor = idcaja.Split(New [Char]() {"-"c})(0)

        End If


    End Sub

    ''' <summary>
    ''' On load, a VENDEDOR role (read from f_menu.trol) gets the receivables, payables, balances,
    ''' kardex and purchases options disabled. The branch list is then bound from the sucursales
    ''' table.
    ''' </summary>
    Private Sub f_reportes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        bimprimirenticket.Visible = False
        Select Case f_menu.trol.Text
            Case "VENDEDOR"
                tcxc.Enabled = False
                tcxc_saldos.Enabled = False
                tcxp.Enabled = False
                RadioButton1.Enabled = False
                tkardex.Enabled = False

                tcompras.Enabled = False


        End Select

        lcodigo.Visible = False
        tcodigo.Visible = False
        ' tsucursal.Text is used everywhere as the branch name: in caja queries, report headers
        ' and the ticket's "SUC" parsing.
        tsucursal.DataSource = data.consultar("Select * from sucursales")
        tsucursal.ValueMember = "nombre"

    End Sub

    ''' <summary>
    ''' Runs the report chosen by the radio buttons, identified by the current bimprimir caption.
    ''' Most cases write header text into datosgenerales and then show a report form. The Caja, CXP
    ''' and Arqueo cases first compute totals or balances into tables.
    ''' </summary>
    Private Sub bimprimir_Click(sender As Object, e As EventArgs) Handles bimprimir.Click


        ' The DateDiff day count ignores the week arguments, which matter only for week intervals.
        ' Both bounds are recomputed on each click, so they always match the pickers at print
        ' time.
        Me.desde = DateDiff(DateInterval.Day, fechainicio, tdesde.Value.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        Me.hasta = DateDiff(DateInterval.Day, fechainicio, thasta.Value.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

        Dim configform As String = bimprimir.Text


        Select Case configform

            Case "Imprimir Abonos"
                If tfiltro.SelectedIndex > 0 Then

                    Dim idcaja As String = tfiltro.SelectedItem.ToString()
                    nombrecaja = idcaja.Split(New [Char]() {"-"c})(1)
                    Me.idcaja = idcaja.Split(New [Char]() {"-"c})(0)

                End If
                f_rabonos.sucursal = tsucursal.Text
                ' The local idcaja declared inside the If is out of scope here, so this reads the
                ' form field Me.idcaja.
                f_rabonos.caja = idcaja
                f_rabonos.Show()

            Case "Imprimir Arqueo"

                If tfiltro.Text = "INCLUIR TODOS" Then
                    MsgBox("No has seleccionado el id caja", vbCritical)
                Else

                    ' arqueo fills darqueo first. rowIndex is then reset so the preview starts
                    ' printing from the first row.
                    arqueo()
                    rowIndex = 0

                    ' PaperSize is in hundredths of an inch, so 315 x 1200 is a 3.15 in (about 80
                    ' mm) wide strip, 12 in long. Margins of 5 are 0.05 in.
                    pdTicket.DefaultPageSettings.PaperSize = New PaperSize("Ticket80mm", 315, 1200)
                    pdTicket.DefaultPageSettings.Margins = New Margins(5, 5, 5, 5)

                    ' The preview dialog renders pdTicket, which raises pdTicket_PrintPage once
                    ' per page.
                    Dim vista = New f_vistapreviaarqueo()
                    vista.Doc = pdTicket
                    vista.ShowDialog()

                End If

            Case "Imprimir Tipo de Ventas x Prod."

                ' Every report case keeps the same order: header text is written into
                ' datosgenerales first, then the report form is shown.
                Dim encabcezadoreportes2 As String = "DESDE : " + tdesde.Text + vbNewLine + " HASTA " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes2 = '" + encabcezadoreportes2 + "'")
                f_tipodeventaxproductos.Show()

            Case "Imprimir Ventas por Productos"


                Dim encabcezadoreportes2 As String = "DESDE : " + tdesde.Text + vbNewLine + " HASTA " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes2 = '" + encabcezadoreportes2 + "'")
                f_ventas_kardex.Show()

            Case "Imprimir Gastos"
                Dim encabcezadoreportes As String = "RANGO DE CONSULTA : " + vbNewLine + "DESDE : " + tdesde.Text + vbNewLine + "HASTA : " + thasta.Text
                ' Both header columns are set: the date range goes in encabezadoreportes and a
                ' fixed title goes in encabezadoreportes2.
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + encabcezadoreportes + "', encabezadoreportes2 = 'INFORME DE GASTOS'")
                f_rgastos.Show()


            ' Same report form and header as Imprimir Gastos, but the selected caja's id and name
            ' are stored in the form fields first.
            Case "Imprimir Gastos x Caja"
                If tfiltro.SelectedIndex > 0 Then

                    Dim idcaja As String = tfiltro.SelectedItem.ToString()
                    nombrecaja = idcaja.Split(New [Char]() {"-"c})(1)
                    Me.idcaja = idcaja.Split(New [Char]() {"-"c})(0)

                End If
                Dim encabcezadoreportes As String = "RANGO DE CONSULTA : " + vbNewLine + "DESDE : " + tdesde.Text + vbNewLine + "HASTA : " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + encabcezadoreportes + "', encabezadoreportes2 = 'INFORME DE GASTOS'")


                f_rgastos.Show()
                

            Case "Imprimir Saldos CXC"
                Dim encabcezadoreportes As String = "CUENTAS POR COBRAR"
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + encabcezadoreportes + "'")

                ' One balances form serves both sides, and tipo picks CLIENTE or PROVEEDOR.
                f_rsaldos.tipo = "CLIENTE"
                f_rsaldos.Show()

            Case "Imprimir Saldos CXP"
                Dim encabcezadoreportes As String = "CUENTAS POR PAGAR"
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + encabcezadoreportes + "'")

                f_rsaldos.tipo = "PROVEEDOR"
                f_rsaldos.Show()

            Case "Imprimir CXC"

                Dim encabcezadoreportes As String = "REPORTE DE CUENTAS POR COBRAR DESDE : " + tdesde.Text + " HASTA " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + encabcezadoreportes + "'")

                modo = "CXC"
                f_menu.dconsulta.DataSource = data.consultar("Select * from clientes where nombre = '" + textosql(tfiltro.Text) + "' and tipo = 'CLIENTE'")
                If f_menu.dconsulta.Rows.Count > 0 Then idcliente = f_menu.dconsulta.Rows(0).Cells(0).Value Else idcliente = "0"


                f_cxc.idcliente = idcliente
                f_cxc.llamadodesde = "reportes"
                f_cxc.tipo = modo
                f_cxc.Show()

            ' Before the payables statement opens, the supplier's purchase debt is recomputed and
            ' running balances are written into each of its CXP abonos. f_cxc is then configured
            ' the same way as for CXC.
            Case "Imprimir CXP"

                ' This lookup filters by name only. idproveedorcxp stays 0 when nothing matches,
                ' so the following queries look for cliente_id '0'.
                f_menu.dconsulta.DataSource = data.consultar("Select * from clientes where nombre = '" + textosql(tfiltro.Text) + "'")
                Dim idproveedorcxp As Integer = 0
                If f_menu.dconsulta.Rows.Count > 0 Then idproveedorcxp = f_menu.dconsulta.Rows(0).Cells("id").Value
                Dim saldo, deuda As Single
                saldo = 0
                deuda = 0
                f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where cliente_id = '" & idproveedorcxp & "' and metodo = 'COMPRA' ")
                For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                    ' Documents of type "05" reduce the debt by their full total. Every other
                    ' purchase adds only its unpaid part: totalapagar minus the five payment
                    ' columns. For example, a purchase of 100 paid 30 in cash adds 70, and a type
                    ' 05 document of 20 subtracts 20.
                    If r.Cells("tipodocumento_codigo").Value = "05" Then
                        deuda = deuda - r.Cells("totalapagar").Value

                    Else
                        deuda = deuda + (r.Cells("totalapagar").Value - (r.Cells("fp_efectivo").Value + r.Cells("fp_cheque").Value + r.Cells("fp_tarjeta").Value + r.Cells("fp_transferencia").Value + r.Cells("fp_otros").Value))
                    End If
                Next

                ' Abonos are walked in the order the query returns them. Cell 8 is taken as the
                ' amount paid in each abono.
                f_menu.dconsulta.DataSource = data.consultar("Select * from abonos where idcliente = '" & idproveedorcxp & "' and tipo = 'CXP'")
                Dim saldoadeuda = deuda
                For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                    Dim saldoanterior As Single
                    saldoanterior = saldoadeuda
                    ' saldo is the cumulative amount paid so far. For example, with a debt of 50
                    ' and abonos of 10 and 15, the first row gets saldo_anterior 50 and saldo 40,
                    ' and the second gets 40 and 25.
                    saldo = saldo + r.Cells(8).Value
                    saldoadeuda = deuda - saldo
                    data.ejecutarcomandoOledb("Update abonos set saldo_anterior = '" & saldoanterior & "', saldo = '" & saldoadeuda & "' where id = '" & r.Cells(0).Value & "'")

                Next

                Dim encabcezadoreportes As String = "REPORTE DE CUENTAS POR PAGAR DESDE : " + tdesde.Text + " HASTA " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + encabcezadoreportes + "'")

                modo = "CXP"

                ' The id given to f_cxc comes from a second lookup that also requires tipo
                ' PROVEEDOR.
                f_menu.dconsulta.DataSource = data.consultar("Select * from clientes where nombre = '" + textosql(tfiltro.Text) + "' and tipo = 'PROVEEDOR'")
                If f_menu.dconsulta.Rows.Count > 0 Then idcliente = f_menu.dconsulta.Rows(0).Cells(0).Value Else idcliente = "0"


                f_cxc.idcliente = idcliente
                f_cxc.llamadodesde = "reportes"
                f_cxc.tipo = modo
                f_cxc.Show()
            ' Single-caja summary: sums purchases, sales, expenses and abonos for the caja within
            ' desde..hasta, stores them as four rows in print_frecuencia, and then opens f_r_caja.
            Case "Imprimir Caja"
                Dim encabcezadoreportes As String = "REPORTE CAJA :" + tfiltro.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + textosql(encabcezadoreportes) + "'")


                If tfiltro.Text = "INCLUIR TODOS" Then
                    MsgBox("Debes seleecionar una caja", vbCritical)
                Else
                    If tfiltro.SelectedIndex > 0 Then
                        Dim idcaja As String = tfiltro.SelectedItem.ToString()
                        nombrecaja = idcaja.Split(New [Char]() {"-"c})(1)
                        Me.idcaja = idcaja.Split(New [Char]() {"-"c})(0)
                    End If

                    ' Abonos record their caja as "id-nombre", so this combined key is built
                    ' before the abonos query below.
                    idcaja_nombre = idcaja + "-" + nombrecaja
                    Dim ingresos, ingresostes, egresos, abonos As Single
                    ingresos = 0
                    ingresostes = 0
                    egresos = 0 : abonos = 0
                    ' Only PROCESADO documents of this caja in the day range are read. Each amount
                    ' is the sum of the five payment columns, not totalapagar.
                    f_menu.dconsulta.DataSource = data.consultar("Select fp_efectivo, fp_cheque, fp_tarjeta, fp_transferencia, fp_otros, metodo from documentosemitidos where fecha_count >= '" & Me.desde & "' and fecha_count <= '" & Me.hasta & "' and idcaja = '" & textosql(Me.idcaja) & "' and estado = 'PROCESADO'")
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        ' COMPRA documents accumulate into ingresos and VENTA documents into
                        ' ingresostes. Any other metodo is ignored.
                        If r.Cells("metodo").Value.ToString = "COMPRA" Then
                            ingresos = ingresos + (r.Cells("fp_efectivo").Value + r.Cells("fp_cheque").Value + r.Cells("fp_tarjeta").Value + r.Cells("fp_transferencia").Value + r.Cells("fp_otros").Value)
                        End If
                        If r.Cells("metodo").Value.ToString = "VENTA" Then
                            ingresostes = ingresostes + (r.Cells("fp_efectivo").Value + r.Cells("fp_cheque").Value + r.Cells("fp_tarjeta").Value + r.Cells("fp_transferencia").Value + r.Cells("fp_otros").Value)
                        End If
                    Next
                    ' Expenses are matched on the bare caja id, unlike abonos, which use the
                    ' "id-nombre" text.
                    f_menu.dconsulta.DataSource = data.consultar("Select * from gastos where fecha_count >= '" & Me.desde & "' and fecha_count <= '" & Me.hasta & "' and caja = '" & textosql(Me.idcaja) & "'")
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        egresos = egresos + r.Cells("valor").Value
                    Next
                    idcaja_nombre = idcaja + "-" + nombrecaja
                    f_menu.dconsulta.DataSource = data.consultar("Select * from abonos where fecha_count >= '" & Me.desde & "' and fecha_count <= '" & Me.hasta & "' and caja = '" + textosql(idcaja_nombre) + "'")
                    For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                        abonos = abonos + (r.Cells("fp_efectivo").Value + r.Cells("fp_cheque").Value + r.Cells("fp_tarjeta").Value + r.Cells("fp_transferencia").Value + r.Cells("fp_otros").Value)
                    Next

                    Dim montofinal As Decimal
                    ' Purchases and expenses are forced negative and sales and abonos keep their
                    ' sign. The N2 text is converted back into the Single, so each figure is
                    ' rounded to 2 decimals; for example, purchases of 120.456 become -120.46.
                    montofinal = -(Math.Abs(ingresos))
                    ingresos = montofinal.ToString("N2")
                    montofinal = ingresostes
                    ingresostes = montofinal.ToString("N2")
                    montofinal = -(Math.Abs(egresos))
                    egresos = montofinal.ToString("N2")
                    montofinal = abonos
                    abonos = montofinal.ToString("N2")

                    ' The table is emptied first so it holds only this run's four rows: COMPRAS,
                    ' VENTAS, GASTOS and ABONOS.
                    data.ejecutarcomandoOledb("Delete from print_frecuencia ")


                    data.ejecutarcomandoOledb("Insert into print_frecuencia (descripcion, valor) values ('" + "COMPRAS" + "','" & ingresos & "') ")
                    data.ejecutarcomandoOledb("Insert into print_frecuencia (descripcion, valor) values ('" + "VENTAS" + "','" & ingresostes & "') ")
                    data.ejecutarcomandoOledb("Insert into print_frecuencia (descripcion, valor) values ('" + "GASTOS" + "','" & egresos & "') ")
                    data.ejecutarcomandoOledb("Insert into print_frecuencia (descripcion, valor) values ('" + "ABONOS" + "','" & abonos & "') ")

                    f_r_caja.Show()

                End If


            Case "Imprimir Caja x Rango"

                Dim encabcezadoreportes As String = ""
                encabcezadoreportes = encabcezadoreportes + "REPORTE DE CAJA X RANGO" + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "SUCURSAL : " + tsucursal.Text + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "PERIODO DE DESDE : " + tdesde.Text + "  HASTA : " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + textosql(encabcezadoreportes) + "'")

                If tfiltro.SelectedIndex > 0 Then

                    Dim idcaja As String = tfiltro.SelectedItem.ToString()

                    nombrecaja = idcaja.Split(New [Char]() {"-"c})(1)
                    Me.idcaja = idcaja.Split(New [Char]() {"-"c})(0)

                End If
                Dim ingresos, ingresostes, egresos, abonos As Single
                ingresos = 0
                ingresostes = 0
                egresos = 0 : abonos = 0
                f_menu.dconsulta.DataSource = data.consultar("Select fp_efectivo, fp_cheque, fp_tarjeta, fp_transferencia, fp_otros, metodo from documentosemitidos where fecha_count >= '" & Me.desde & "' and fecha_count <= '" & Me.hasta & "' and idcaja = '" & textosql(Me.idcaja) & "' and estado = 'PROCESADO'")
                For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                    If r.Cells("metodo").Value.ToString = "COMPRA" Then
                        ingresos = ingresos + (r.Cells("fp_efectivo").Value + r.Cells("fp_cheque").Value + r.Cells("fp_tarjeta").Value + r.Cells("fp_transferencia").Value + r.Cells("fp_otros").Value)
                    End If
                    If r.Cells("metodo").Value.ToString = "VENTA" Then
                        ingresostes = ingresostes + (r.Cells("fp_efectivo").Value + r.Cells("fp_cheque").Value + r.Cells("fp_tarjeta").Value + r.Cells("fp_transferencia").Value + r.Cells("fp_otros").Value)
                    End If
                Next
                f_menu.dconsulta.DataSource = data.consultar("Select * from gastos where fecha_count >= '" & Me.desde & "' and fecha_count <= '" & Me.hasta & "' and caja = '" & textosql(Me.idcaja) & "'")
                For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                    egresos = egresos + r.Cells("valor").Value
                Next
                idcaja_nombre = idcaja + "-" + nombrecaja
                ' The abonos key is rebuilt from the current idcaja and nombrecaja, which may also
                ' be values left by an earlier selection.
                f_menu.dconsulta.DataSource = data.consultar("Select * from abonos where fecha_count >= '" & Me.desde & "' and fecha_count <= '" & Me.hasta & "' and caja = '" & textosql(Me.idcaja_nombre) & "'")
                For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                    abonos = abonos + (r.Cells("fp_efectivo").Value + r.Cells("fp_cheque").Value + r.Cells("fp_tarjeta").Value + r.Cells("fp_transferencia").Value + r.Cells("fp_otros").Value)
                Next


                Dim montofinal As Decimal
                montofinal = -(Math.Abs(ingresos))
                ingresos = montofinal.ToString("N2")
                montofinal = ingresostes
                ingresostes = montofinal.ToString("N2")
                montofinal = -(Math.Abs(egresos))
                egresos = montofinal.ToString("N2")
                montofinal = abonos
                abonos = montofinal.ToString("N2")

                data.ejecutarcomandoOledb("Delete from print_frecuencia ")


                data.ejecutarcomandoOledb("Insert into print_frecuencia (descripcion, valor) values ('" + "COMPRAS" + "','" & ingresos & "') ")
                data.ejecutarcomandoOledb("Insert into print_frecuencia (descripcion, valor) values ('" + "VENTAS" + "','" & ingresostes & "') ")
                data.ejecutarcomandoOledb("Insert into print_frecuencia (descripcion, valor) values ('" + "GASTOS" + "','" & egresos & "') ")
                data.ejecutarcomandoOledb("Insert into print_frecuencia (descripcion, valor) values ('" + "ABONOS" + "','" & abonos & "') ")


                f_r_caja.Show()

            ' No query runs here; the inventory form is simply opened.
            Case "Imprimir Inventarios"
                f_rinventarios.Show()

            Case "Imprimir Kardex"


                Dim encabcezadoreportes As String = "REPORTE DE KARDEX EN PERIODO DE DESDE : " + tdesde.Text + " HASTA " + thasta.Text
                ' Picking any specific code replaces the date-range header with the single-code
                ' title.
                If tfiltro.Text <> "INCLUIR TODOS" Then encabcezadoreportes = "REPORTE DE KARDEX UN CODIGO"
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + encabcezadoreportes + "'")

                ' The running balances must be rewritten before f_rkardex opens.
                saldosparakardex()
                f_rkardex.Show()


            ' The libro CF and notas de crédito cases open the same f_libroventascf form. Which
            ' document type it lists comes from f_libroventascf.dte, set when the matching radio
            ' button was checked.
            Case "Imprimir Libro de Ventas CF"
                Dim encabcezadoreportes As String = ""
                encabcezadoreportes = "SUCURSAL : " + tsucursal.Text + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "PERIODO DE DESDE : " + tdesde.Text + "  HASTA : " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + textosql(encabcezadoreportes) + "'")
                f_libroventascf.Show()

            Case "Imprimir Libro de Notas de Credito"

                Dim encabcezadoreportes As String = "REPORTE DE NOTAS DE CREDITO" + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "SUCURSAL : " + tsucursal.Text + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "PERIODO DE DESDE : " + tdesde.Text + "  HASTA : " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + textosql(encabcezadoreportes) + "'")

                f_libroventascf.Show()

            Case "Imprimir Libro de Ventas Factura"
                Dim encabcezadoreportes As String = ""
                encabcezadoreportes = encabcezadoreportes + "LIBRO DE VENTAS" + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "SUCURSAL : " + tsucursal.Text + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "PERIODO DE DESDE : " + tdesde.Text + "  HASTA : " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + textosql(encabcezadoreportes) + "'")

                f_librodeventas_factura.Show()
            ' The title and the "SUCURSAL" text are concatenated with no line break between them.
            Case "Imprimir Factura de sujeto excluido"
                Dim encabcezadoreportes As String = "Reporte de Factura de sujeto excluido"
                encabcezadoreportes = encabcezadoreportes + "SUCURSAL : " + tsucursal.Text + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "PERIODO DE DESDE : " + tdesde.Text + "  HASTA : " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + textosql(encabcezadoreportes) + "'")

                r_librosujetoexcluido.Show()

            ' The DTE chosen in tfiltro is not read here; only the branch and period header is
            ' written.
            Case "Imprimir Ventas x DTE"
                Dim encabcezadoreportes As String = ""
                encabcezadoreportes = encabcezadoreportes + "REPORTE DE VENTAS" + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "SUCURSAL : " + tsucursal.Text + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "PERIODO DE DESDE : " + tdesde.Text + vbNewLine + "  HASTA : " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + textosql(encabcezadoreportes) + "'")
                f_ventasxdte.Show()

            ' The vendor is split into idvendedor and nombrevendedor only when a specific vendor
            ' (index above 0) is selected.
            Case "Imprimir Ventas"

                If tfiltro.SelectedIndex > 0 Then

                    Dim idcaja As String = tfiltro.SelectedItem.ToString()
                    nombrevendedor = idcaja.Split(New [Char]() {"-"c})(1)
                    idvendedor = idcaja.Split(New [Char]() {"-"c})(0)
                End If

                Dim encabcezadoreportes As String = ""
                encabcezadoreportes = encabcezadoreportes + "REPORTE DE VENTAS" + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "SUCURSAL : " + tsucursal.Text + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "PERIODO DE DESDE : " + tdesde.Text + "  HASTA : " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + textosql(encabcezadoreportes) + "'")

                f_rventas.Show()

            ' The supplier is split into idproveedor and nombreproveedor only when a specific
            ' supplier is selected.
            Case "Imprimir Compras"

                If tfiltro.SelectedIndex > 0 Then

                    Dim idcaja As String = tfiltro.SelectedItem.ToString()
                    nombreproveedor = idcaja.Split(New [Char]() {"-"c})(1)
                    idproveedor = idcaja.Split(New [Char]() {"-"c})(0)
                End If

                Dim encabcezadoreportes As String = ""
                encabcezadoreportes = encabcezadoreportes + "REPORTE DE COMPRAS" + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "SUCURSAL : " + tsucursal.Text + vbNewLine
                encabcezadoreportes = encabcezadoreportes + "PERIODO DE DESDE : " + tdesde.Text + "  HASTA : " + thasta.Text
                data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes = '" + textosql(encabcezadoreportes) + "'")
                f_rcompras.Show()


        End Select

    End Sub
    Private Sub tfiltro_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles tfiltro.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' When the branch changes in a caja mode, the caja list is rebuilt for the new branch. Unlike
    ''' the radio-button handlers, this rebuild lists cajas of every estado. In Kardex mode it only
    ''' splits the current selection.
    ''' </summary>
    Private Sub tsucursal_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles tsucursal.SelectedIndexChanged

        Select Case bimprimir.Text
            Case "Imprimir Caja"
                tsucursal.Enabled = True
                lsucursales.Text = "Sucursales"
                bimprimir.Text = "Imprimir Caja"

                tfiltro.DataSource = Nothing
                Dim tdatos As DataTable = data.consultar("SELECT * FROM caja WHERE sucursal = '" + textosql(tsucursal.Text) + "'")
                tfiltro.Items.Clear()
                tfiltro.Items.Add("INCLUIR TODOS")

                For Each r As DataRow In tdatos.Rows
                    tfiltro.Items.Add(r("id").ToString() + "-" + r("nombre").ToString())

                Next

                tfiltro.SelectedIndex = 0


                tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
                lfiltro.Text = "Selecciona la caja"


            Case "Imprimir Caja x Rango"
                tsucursal.Enabled = True
                lsucursales.Text = "Sucursales"
                bimprimir.Text = "Imprimir Caja x Rango"


                tfiltro.DataSource = Nothing
                Dim tdatos As DataTable = data.consultar("SELECT * FROM caja WHERE sucursal = '" + textosql(tsucursal.Text) + "'")
                tfiltro.Items.Clear()
                tfiltro.Items.Add("INCLUIR TODOS")

                For Each r As DataRow In tdatos.Rows
                    tfiltro.Items.Add(r("id").ToString() + "-" + r("nombre").ToString())

                Next

                tfiltro.SelectedIndex = 0


                tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
                lfiltro.Text = "Selecciona la caja"

            ' This splits the selected item on the first "-" into nombrecaja and idproducto.
            Case "Imprimir Kardex"
                If tfiltro.SelectedIndex > 0 Then

                    Dim idcaja As String = tfiltro.SelectedItem.ToString()
                    Me.nombrecaja = idcaja.Split(New [Char]() {"-"c})(1)
                    Me.idproducto = idcaja.Split(New [Char]() {"-"c})(0)

                End If

        End Select
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)

        Dim idcaja As String = ""
        If tfiltro.SelectedIndex > 0 Then
            Dim idcaja_nombre As String = tfiltro.SelectedItem.ToString()
            idcaja = idcaja_nombre.Split(New [Char]() {"-"c})(0)
            MsgBox(idcaja)
        End If
    End Sub

    ''' <summary>
    ''' Caja-by-range setup: the same caja list as the single-caja mode, but with the date pickers
    ''' enabled.
    ''' </summary>
    Private Sub tcajaxrango_CheckedChanged(sender As Object, e As EventArgs) Handles tcajaxrango.CheckedChanged
        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = True
        thasta.Enabled = True
        tfiltro.DataSource = Nothing
        Dim tdatos As DataTable = data.consultar("SELECT * FROM caja WHERE sucursal = '" + textosql(tsucursal.Text) + "' AND estado = 'ACTIVA'")
        tfiltro.Items.Clear()
        tfiltro.Items.Add("INCLUIR TODOS")

        For Each r As DataRow In tdatos.Rows
            tfiltro.Items.Add(r("id").ToString() + "-" + r("nombre").ToString())

        Next

        tfiltro.SelectedIndex = 0

        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
        lfiltro.Text = "Selecciona la caja"
        bimprimir.Text = "Imprimir Caja x Rango"
        tsucursal.Enabled = True
        lsucursales.Text = "Sucursales"


    End Sub

    ''' <summary>
    ''' Purchases report setup: suppliers are listed as "id-nombre" and the branch selector is
    ''' enabled.
    ''' </summary>
    Private Sub tcompras_CheckedChanged(sender As Object, e As EventArgs) Handles tcompras.CheckedChanged
        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        bimprimir.Text = "Imprimir Compras"
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = True
        tfiltro.Enabled = True
        lfiltro.Text = "Selecciona Proveedor"
        tfiltro.DataSource = Nothing

        Dim tdatos As DataTable = data.consultar("SELECT * FROM clientes where tipo = 'PROVEEDOR' order by id")
        tfiltro.Items.Clear()
        tfiltro.Items.Add("INCLUIR TODOS")

        For Each r As DataRow In tdatos.Rows
            tfiltro.Items.Add(r("id").ToString() + "-" + r("nombre").ToString())

        Next

        tfiltro.SelectedIndex = 0


        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
        If tfiltro.SelectedIndex > 0 Then

            Dim idcaja As String = tfiltro.SelectedItem.ToString()
            nombreproveedor = idcaja.Split(New [Char]() {"-"c})(1)
            idvendedor = idcaja.Split(New [Char]() {"-"c})(0)

        End If

    End Sub

    ''' <summary>
    ''' Receivables balances need no date or person filter, so both pickers are disabled.
    ''' </summary>
    Private Sub tcxc_saldos_CheckedChanged(sender As Object, e As EventArgs) Handles tcxc_saldos.CheckedChanged
        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = False
        thasta.Enabled = False

        tsucursal.Enabled = True
        lsucursales.Text = "Sucursales (N/A)"
        bimprimir.Text = "Imprimir Saldos CXC"

    End Sub

    ''' <summary>
    ''' Payables balances counterpart of tcxc_saldos. It uses the same layout with the caption that
    ''' selects the PROVEEDOR balances case.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = False
        thasta.Enabled = False

        tsucursal.Enabled = True
        lsucursales.Text = "Sucursales (N/A)"
        bimprimir.Text = "Imprimir Saldos CXP"
    End Sub

    ''' <summary>
    ''' Expense report setup: dates are enabled and branch selection is off.
    ''' </summary>
    Private Sub tgastos_CheckedChanged(sender As Object, e As EventArgs) Handles tgastos.CheckedChanged
        bimprimirenticket.Visible = False
        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = False
        lsucursales.Text = "Sucursales (N/A)"
        bimprimir.Text = "Imprimir Gastos"

    End Sub

    ''' <summary>
    ''' Each keystroke reruns a substring LIKE search on productos.codigo and rebinds tfiltro. Empty
    ''' text matches every product.
    ''' </summary>
    Private Sub tcodigo_TextChanged(sender As Object, e As EventArgs) Handles tcodigo.TextChanged
        Dim tdatos As DataTable = data.consultar("SELECT * FROM productos WHERE codigo LIKE '%" & textosql(tcodigo.Text) & "%'")

        Dim ttabla As New DataTable
        ttabla.Columns.Add("mostrar")
        ttabla.Columns.Add("codigo")

        ' Agrega la fila especial
        Dim tfila As DataRow = ttabla.NewRow()
        tfila("mostrar") = "INCLUIR TODOS"
        tfila("codigo") = ""
        ttabla.Rows.Add(tfila)

        ' Agrega el resto de filas con código - descripción
        For Each r As DataRow In tdatos.Rows
            Dim nfila As DataRow = ttabla.NewRow()
            nfila("mostrar") = r("codigo").ToString() & " - " & r("descripcion").ToString()
            nfila("codigo") = r("codigo").ToString()
            ttabla.Rows.Add(nfila)
        Next

        ' Configuración del control
        tfiltro.DataSource = ttabla
        ' "mostrar" is shown as "codigo - descripcion", while SelectedValue returns the bare
        ' codigo that saldosparakardex queries.
        tfiltro.DisplayMember = "mostrar"
        tfiltro.ValueMember = "codigo"
        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
        tfiltro.SelectedIndex = 0


    End Sub

    ''' <summary>
    ''' Sales-by-product setup. Only the date range is used, and the branch selector is disabled.
    ''' </summary>
    Private Sub tventasporproductos_CheckedChanged(sender As Object, e As EventArgs) Handles tventasporproductos.CheckedChanged
        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = False
        lsucursales.Text = "Sucursales (N/A)"
        bimprimir.Text = "Imprimir Ventas por Productos"

    End Sub

    ''' <summary>
    ''' Sale-type-by-product setup: same inputs as sales by product, but a different caption selects
    ''' a different report form.
    ''' </summary>
    Private Sub ttipodeventas_CheckedChanged(sender As Object, e As EventArgs) Handles ttipodeventas.CheckedChanged
        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = False
        lsucursales.Text = "Sucursales (N/A)"
        bimprimir.Text = "Imprimir Tipo de Ventas x Prod."

    End Sub

    Private Sub r_vetasxdte_CheckedChanged(sender As Object, e As EventArgs) Handles r_vetasxdte.CheckedChanged
        lcodigo.Visible = False
        tcodigo.Visible = False

        bimprimir.Text = "Imprimir Ventas x DTE"
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = True
        tfiltro.Enabled = True
        lfiltro.Text = "Selecciona DTE"
        tfiltro.DataSource = Nothing

        Dim tdatos As DataTable = data.consultar("SELECT * FROM `cat-002` WHERE uso = 'x' order by id")
        tfiltro.Items.Clear()

        For Each r As DataRow In tdatos.Rows
            tfiltro.Items.Add(r("valores").ToString())

        Next

        tfiltro.SelectedIndex = 0


        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList

        If tfiltro.SelectedIndex > 0 Then
            Dim idcaja As String = tfiltro.SelectedItem.ToString()
            Me.nombrevendedor = idcaja.Split(New [Char]() {"-"c})(1)
            Me.idvendedor = idcaja.Split(New [Char]() {"-"c})(0)

        End If

    End Sub

    ''' <summary>
    ''' Sets up the invoice sales book; tfiltro keeps whatever list the previous mode left.
    ''' </summary>
    Private Sub r_librodeventasfactura_CheckedChanged(sender As Object, e As EventArgs) Handles r_librodeventasfactura.CheckedChanged
        lcodigo.Visible = False
        tcodigo.Visible = False

        bimprimir.Text = "Imprimir Libro de Ventas Factura"
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = True
        tfiltro.Enabled = True


    End Sub

    Private Sub r_librodeventascf_CheckedChanged(sender As Object, e As EventArgs) Handles r_librodeventascf.CheckedChanged
        lcodigo.Visible = False
        tcodigo.Visible = False

        bimprimir.Text = "Imprimir Libro de Ventas CF"
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = True
        tfiltro.Enabled = True

        ' This property is what tells the shared f_libroventascf form which document type to list.
        ' The credit-note and sujeto-excluido handlers set it to other values.
        f_libroventascf.dte = "Comprobante de crédito fiscal"


    End Sub


    ''' <summary>
    ''' Prints straight to the default printer from a new PrintDocument, with no preview. Only the
    ''' Ventas and Inventarios captions produce output, and every other mode does nothing.
    ''' </summary>
    Public Sub ImprimirTicketKardex_DefaultPrinter(sucursal As String)

        ' The day range is recomputed here because the ticket button does not go through
        ' bimprimir_Click.
        Me.desde = DateDiff(DateInterval.Day, fechainicio, tdesde.Value.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        Me.hasta = DateDiff(DateInterval.Day, fechainicio, thasta.Value.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

        Dim configform As String = bimprimir.Text


        Select Case configform

            Case "Imprimir Ventas"
                ' The branch alias defaults to the branch name and is replaced by the sucursales
                ' alias when one exists.
                Dim aliassucursal As String = sucursal
                Dim alias1 = data.consultar("SELECT aliassucursal FROM sucursales WHERE nombre = '" + textosql(sucursal) + "'")
                If alias1.Rows.Count > 0 Then aliassucursal = alias1.Rows(0)("aliassucursal").ToString()
                ' Kardex rows whose desde column equals the branch name, within the day range.
                ' When there are none, a message is shown and nothing is printed.
                Dim datos As DataTable = data.consultar("SELECT cantidad, descripcion, monto FROM kardex WHERE fecha_count >= '" & Me.desde & "' AND fecha_count <= '" & Me.hasta & "' AND desde = '" & textosql(sucursal) & "'")
                If datos.Rows.Count = 0 Then
                    MsgBox("No hay datos para imprimir", vbInformation)
                    Return
                End If

                ' The grand total is computed before printing because the page handler may run
                ' several times, and the total is drawn only on the last page.
                Dim total As Decimal = 0
                For Each r As DataRow In datos.Rows
                    total += Convert.ToDecimal(r("monto"))
                Next

                ' indice is captured by the handler lambda, so it survives between PrintPage
                ' calls, and each new page continues from the first unprinted row.
                Dim indice As Integer = 0
                Dim printDoc As New PrintDocument()
                AddHandler printDoc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)

                        ' The header block below is drawn on every page, because each PrintPage
                        ' call starts again from posY = 5.
                        Using fuenteCorto As New Font("Courier New", 10, FontStyle.Bold), fuenteLargo As New Font("Courier New", 8)

                        Dim posX As Integer = 5
                        Dim posY As Integer = 5
                        Dim anchoMaxDesc As Integer = 170
                        Dim colCant As Integer = 5
                        Dim colDesc As Integer = 25
                        Dim colMonto As Integer = 210
                        ' margenBajo keeps 55 units free under each row, enough for the footer's
                        ' separator and total line. For example, with yMax 1100, posY 1000 and
                        ' alto 50, the sum 1105 exceeds 1100, so the row moves to the next page.
                        Dim yMax As Integer = e.MarginBounds.Bottom
                        Dim margenBajo As Integer = 55

                        ' Encabezado
                        e.Graphics.DrawString("REPORTE DE VENTAS", fuenteCorto, Brushes.Black, posX, posY)
                        posY += 20
                        e.Graphics.DrawString("Sucursal: " + aliassucursal + " (" + tsucursal.Text + ")", fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15
                        e.Graphics.DrawString("Fecha impresion : " + Date.Now.ToString("dd/MM/yyyy HH:mm"), fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15
                        e.Graphics.DrawString("Desde : " + tdesde.Value.ToString("dd/MM/yyyy"), fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15
                        e.Graphics.DrawString("Hasta : " + thasta.Value.ToString("dd/MM/yyyy"), fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15
                        e.Graphics.DrawString("--------------------------------", fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15

                        While indice < datos.Rows.Count
                            Dim r As DataRow = datos.Rows(indice)
                            Dim cantidadTxt As String = r("cantidad").ToString()
                            Dim descripcionTxt As String = r("descripcion").ToString()
                            Dim montoVal As Decimal = Convert.ToDecimal(r("monto"))

                            ' Altura que ocupa la descripción
                            Dim alto As Integer
                            Dim size As SizeF = e.Graphics.MeasureString(descripcionTxt, fuenteLargo, anchoMaxDesc)
                            ' The description wraps at 170 units wide. Its measured height plus a
                            ' 5-unit gap is how far the row advances, so long descriptions take
                            ' several lines.
                            alto = CInt(size.Height) + 5

                            ' Si no cabe -> nueva hoja
                            If posY + alto + margenBajo > yMax Then
                                ' Returning with HasMorePages set makes the printer call the
                                ' handler again for a new page, and indice still points at the row
                                ' that did not fit.
                                e.HasMorePages = True
                                Return
                            End If

                            ' Escribe el item
                            e.Graphics.DrawString(cantidadTxt, fuenteLargo, Brushes.Black, colCant, posY)
                            ' The 500-unit rectangle height only bounds the wrapping; the vertical
                            ' advance comes from the measured alto.
                            Dim rect As New RectangleF(colDesc, posY, anchoMaxDesc, 500)
                            e.Graphics.DrawString(descripcionTxt, fuenteLargo, Brushes.Black, rect)
                            e.Graphics.DrawString("$ " + montoVal.ToString("0.00"), fuenteLargo, Brushes.Black, colMonto, posY)
                            posY += alto
                            indice += 1
                        End While

                        ' Pie: totales y resumen
                        posY += 5
                        e.Graphics.DrawString("--------------------------------", fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15
                        e.Graphics.DrawString("TOTAL: $ " + total.ToString("0.00"), fuenteCorto, Brushes.Black, posX, posY)

                        e.HasMorePages = False
                        End Using
                    End Sub
                ' Print runs the whole job, invoking the lambda once per page until HasMorePages
                ' is False.
                printDoc.Print()
            Case "Imprimir Inventarios"

                ' Convertir "SUC1" -> "e1"
                Dim nsuc As String = ""
                ' The stock column name is derived from the branch name: the "SUC" prefix is
                ' removed and the number is appended to "e". For example, SUC3 gives e3. A name
                ' without that prefix, or with a non-numeric rest, stops with a message.
                If sucursal.StartsWith("SUC") Then
                    Dim num As Integer
                    If Integer.TryParse(sucursal.Replace("SUC", ""), num) Then
                        nsuc = "e" & num.ToString()
                    End If
                End If

                If nsuc = "" Then
                    MsgBox("Sucursal inválida: " & sucursal, vbCritical)
                    Return
                End If

                ' Alias
                Dim aliassucursal As String = sucursal
                Dim alias1 = data.consultar("SELECT aliassucursal FROM sucursales WHERE nombre = '" + textosql(sucursal) + "'")
                If alias1.Rows.Count > 0 Then aliassucursal = alias1.Rows(0)("aliassucursal").ToString()

                ' Productos con existencia
                Dim datos As DataTable
                ' The column name is concatenated into the SELECT, so only the parsed "e" plus
                ' integer form reaches the query. A specific line filters productos.linea by the
                ' description shown in tfiltro.
                If tfiltro.Text = "INCLUIR TODOS" Then
                    datos = data.consultar(
                    "SELECT codigo, descripcion, " & nsuc & " AS existencia " &
                    "FROM productos ORDER BY descripcion")
                Else
                    datos = data.consultar(
                    "SELECT codigo, descripcion, " & nsuc & " AS existencia " &
                    "FROM productos WHERE linea = '" & textosql(tfiltro.Text) & "' ORDER BY descripcion")
                End If


                If datos.Rows.Count = 0 Then
                    MsgBox("No hay productos para imprimir", vbInformation)
                    Return
                End If

                ' Total existencias
                Dim total As Decimal = 0
                ' Null stock is skipped in the total and printed as 0 on its row.
                For Each r As DataRow In datos.Rows
                    If Not IsDBNull(r("existencia")) Then
                        total += Convert.ToDecimal(r("existencia"))
                    End If
                Next

                ' As in the sales ticket, indice is captured by the lambda so that pagination
                ' resumes at the next unprinted product.
                Dim indice As Integer = 0
                Dim printDoc As New PrintDocument()
                AddHandler printDoc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)

                        Using fuenteCorto As New Font("Courier New", 10, FontStyle.Bold), fuenteLargo As New Font("Courier New", 8)

                        Dim posX As Integer = 5
                        Dim posY As Integer = 5
                        Dim anchoDesc As Integer = 185
                        Dim colCant As Integer = 5           ' margen izquierdo (para cod/desc multilinea)
                        Dim colNum As Integer = 210          ' columna derecha para números
                        Dim yMax As Integer = e.MarginBounds.Bottom
                        Dim margenBajo As Integer = 55

                        ' Encabezado
                        e.Graphics.DrawString("REPORTE DE INVENTARIO", fuenteCorto, Brushes.Black, posX, posY)
                        posY += 20
                        e.Graphics.DrawString("Sucursal: " + aliassucursal + " (" + tsucursal.Text + ")", fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15
                        e.Graphics.DrawString("Fecha impresion : " + Date.Now.ToString("dd/MM/yyyy HH:mm"), fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15
                        e.Graphics.DrawString("--------------------------------", fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15

                        While indice < datos.Rows.Count
                            Dim r As DataRow = datos.Rows(indice)
                            ' Code and description share one wrapped cell 185 units wide, and the
                            ' stock figure sits in a fixed column at 210.
                            Dim codDesc As String = r("codigo").ToString() + " - " + r("descripcion").ToString()

                            ' Obtener existencia
                            Dim exist As Decimal = 0
                            ' Stock prints with format "0.##", so 12.50 shows as 12.5 and 3 shows
                            ' as 3.
                            If Not IsDBNull(r("existencia")) Then
                                exist = Convert.ToDecimal(r("existencia"))
                            End If

                            ' Medir altura del cod+desc
                            Dim alto As Integer
                            Dim size As SizeF = e.Graphics.MeasureString(codDesc, fuenteLargo, anchoDesc)
                            alto = CInt(size.Height) + 5

                            ' si no cabe en la página -> nueva hoja
                            If posY + alto + margenBajo > yMax Then
                                e.HasMorePages = True
                                Return
                            End If

                            ' Imprimir código-descripción (multilinea a la izquierda)
                            Dim rect As New RectangleF(colCant, posY, anchoDesc, 500)
                            e.Graphics.DrawString(codDesc, fuenteLargo, Brushes.Black, rect)

                            ' Imprimir existencia alineada a la derecha
                            e.Graphics.DrawString(exist.ToString("0.##"), fuenteLargo, Brushes.Black, colNum, posY)

                            posY += alto
                            indice += 1
                        End While

                        ' Total productos + total existencias
                        posY += 5
                        e.Graphics.DrawString("--------------------------------", fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15
                        ' The product count includes products with null stock, because it is the
                        ' number of rows returned.
                        e.Graphics.DrawString("TOTAL PRODUCTOS: " + datos.Rows.Count.ToString(), fuenteLargo, Brushes.Black, posX, posY)
                        posY += 15
                        e.Graphics.DrawString("TOTAL EXISTENCIAS: " + total.ToString("0.##"), fuenteCorto, Brushes.Black, posX, posY)

                        e.HasMorePages = False
                        End Using
                    End Sub
                printDoc.Print()
        End Select
    End Sub

    ''' <summary>
    ''' The ticket button always uses the branch currently shown in tsucursal, and the active
    ''' caption decides what is printed.
    ''' </summary>
    Private Sub bimprimirenticket_Click(sender As Object, e As EventArgs) Handles bimprimirenticket.Click
        ImprimirTicketKardex_DefaultPrinter(tsucursal.Text)
    End Sub

    Private Sub r_notasdecredito_CheckedChanged(sender As Object, e As EventArgs) Handles r_notasdecredito.CheckedChanged
        lcodigo.Visible = False
        tcodigo.Visible = False

        bimprimir.Text = "Imprimir Libro de Notas de Credito"
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = True
        tfiltro.Enabled = True

        ' This sets f_libroventascf to credit notes, sharing the form with the CF sales book.
        f_libroventascf.dte = "Nota  de crédito"

    End Sub

    ''' <summary>
    ''' Sets up the sujeto excluido book, and stores its document type on f_libroventascf.dte.
    ''' </summary>
    Private Sub r_sujetoexcluido_CheckedChanged(sender As Object, e As EventArgs) Handles r_sujetoexcluido.CheckedChanged
        lcodigo.Visible = False
        tcodigo.Visible = False

        bimprimir.Text = "Imprimir Factura de sujeto excluido"
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = True
        tfiltro.Enabled = True

        f_libroventascf.dte = "Factura de sujeto excluido"
    End Sub

    ''' <summary>
    ''' Builds the arqueo table in darqueo as rows of (concept, value), which pdTicket_PrintPage
    ''' later turns into the ticket. No date range is applied: every PROCESADO sale, abono and
    ''' expense of the caja is included. When the caja id is not found, only a message is shown.
    ''' </summary>
    Public Sub arqueo()
        If tfiltro.SelectedIndex > 0 Then

            Dim idcaja As String = tfiltro.SelectedItem.ToString()
            Me.nombrecaja = idcaja.Split(New [Char]() {"-"c})(1)
            Me.idcaja = idcaja.Split(New [Char]() {"-"c})(0)
        End If

        ' Rows are cleared first so a second arqueo does not append to the previous one.
        darqueo.Rows.Clear()
        f_menu.dconsulta.DataSource = data.consultar("Select * from caja where id = '" + textosql(Me.idcaja) + "'")
        If f_menu.dconsulta.Rows.Count > 0 Then

            ' Cell 6 of the caja row is taken as the opening balance.
            Dim saldoini As Single = f_menu.dconsulta.Rows(0).Cells(6).Value
            ' The cell indexes below follow this select list: 0 is the document type, 1 is
            ' totalapagar, and 2 to 6 are the payment columns.
            f_menu.dconsulta.DataSource = data.consultar("Select tipodocumento_codigo, totalapagar, fp_efectivo, fp_cheque, fp_tarjeta, fp_transferencia, fp_otros from documentosemitidos where idcaja = '" + textosql(idcaja) + "' and estado = 'PROCESADO' and metodo = 'VENTA'")
            Dim consumidor, credito, factura, totalventa, efectivo, cheque, tarjeta, transferencia, otros As Single
            factura = 0 : credito = 0 : consumidor = 0 : totalventa = 0
            efectivo = 0 : cheque = 0 : tarjeta = 0 : transferencia = 0 : otros = 0

            For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                efectivo = efectivo + r.Cells(2).Value
                cheque = cheque + r.Cells(3).Value
                tarjeta = tarjeta + r.Cells(4).Value
                transferencia = transferencia + r.Cells(5).Value
                otros = otros + r.Cells(6).Value
                totalventa = totalventa + (r.Cells(2).Value + r.Cells(3).Value + r.Cells(4).Value + r.Cells(5).Value + r.Cells(6).Value)

                Dim idtipodoc As String = r.Cells(0).Value.ToString
                ' Types "01", "16" and "03" fill the factura, ticket and crédito fiscal buckets.
                ' Any other type still counts in totalventa and the payment totals, but appears in
                ' no bucket.
                Select Case idtipodoc
                    Case "01"
                        factura = factura + (r.Cells(2).Value + r.Cells(3).Value + r.Cells(4).Value + r.Cells(5).Value + r.Cells(6).Value)
                    Case "16"
                        consumidor = consumidor + (r.Cells(2).Value + r.Cells(3).Value + r.Cells(4).Value + r.Cells(5).Value + r.Cells(6).Value)

                    Case "03"
                        credito = credito + (r.Cells(2).Value + r.Cells(3).Value + r.Cells(4).Value + r.Cells(5).Value + r.Cells(6).Value)

                End Select
            Next
            idcaja_nombre = idcaja + "-" + nombrecaja
            ' In this select list tarjeta comes before cheque, so cell 1 is tarjeta and cell 2 is
            ' cheque, and the loop below maps them accordingly.
            f_menu.dconsulta.DataSource = data.consultar("Select fp_efectivo, fp_tarjeta, fp_cheque, fp_transferencia, fp_otros from abonos where caja = '" + textosql(idcaja_nombre) + "'")
            Dim abonos As Single = 0
            For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                efectivo = efectivo + r.Cells(0).Value
                cheque = cheque + r.Cells(2).Value
                tarjeta = tarjeta + r.Cells(1).Value
                transferencia = transferencia + r.Cells(3).Value
                otros = otros + r.Cells(4).Value
                abonos = abonos + (r.Cells(0).Value + r.Cells(2).Value + r.Cells(1).Value + r.Cells(3).Value + r.Cells(4).Value)

            Next

            ''''''' impresion 
            Dim totalpagos As Single
            ' The concept texts "VENTAS", "FORMAS DE PAGO", "GASTOS" and "RESUMEN CAJA" are
            ' matched exactly by the printer to draw section titles, and rows with "" become blank
            ' spacing. Renaming them changes how the ticket is laid out.
            darqueo.Rows.Add("SALDO INICIAL ", saldoini.ToString("N2"))
            darqueo.Rows.Add("VENTAS")
            darqueo.Rows.Add("ABONOS", abonos.ToString("N2"))
            darqueo.Rows.Add("TIKET", consumidor.ToString("N2"))
            darqueo.Rows.Add("FACTURA", factura.ToString("N2"))
            darqueo.Rows.Add("CREDITO F.", credito.ToString("N2"))
            ' Total sales include abonos as well as document payments.
            darqueo.Rows.Add("TOTAL VENTA", Val(abonos + totalventa).ToString("N2"))
            darqueo.Rows.Add("")
            darqueo.Rows.Add("FORMAS DE PAGO")
            darqueo.Rows.Add("EFECTIVO", efectivo.ToString("N2"))
            darqueo.Rows.Add("CHEQUE", cheque.ToString("N2"))
            darqueo.Rows.Add("TARJETA", tarjeta.ToString("N2"))
            darqueo.Rows.Add("TRANSFERENCIA", transferencia.ToString("N2"))
            darqueo.Rows.Add("OTROS", otros.ToString("N2"))
            totalpagos = efectivo + cheque + tarjeta + transferencia + otros
            darqueo.Rows.Add("TOTAL PAGOS", totalpagos.ToString("N2"))
            darqueo.Rows.Add("")
            darqueo.Rows.Add("GASTOS")

            Dim gastos As String
            Dim totalgastos, egresos As Single
            ' Each expense adds its own row, with cell 6 as the description and cell 8 as the
            ' amount.
            f_menu.dconsulta.DataSource = data.consultar("Select * from gastos where caja = '" + textosql(idcaja) + "'")
            egresos = 0 : totalgastos = 0
            For Each r As DataGridViewRow In f_menu.dconsulta.Rows
                gastos = r.Cells(6).Value

                totalgastos = r.Cells(8).Value

                egresos = egresos + r.Cells(8).Value
                darqueo.Rows.Add(gastos, totalgastos.ToString("N2"))

            Next

            darqueo.Rows.Add("TOTAL GASTOS", egresos.ToString("N2"))
            darqueo.Rows.Add("")
            darqueo.Rows.Add("RESUMEN CAJA")

            ' These values are added as raw numbers rather than N2 text, and the printer formats
            ' numeric cells itself.
            darqueo.Rows.Add("SALDO INICIAL", saldoini)
            darqueo.Rows.Add("INGRESOS", abonos + totalventa)
            darqueo.Rows.Add("EGRESOS", egresos.ToString("N2"))

            Dim totalcaja As Decimal
            ' For example, an opening balance of 100, sales of 500, abonos of 50 and expenses of
            ' 30 give a caja total of 620.
            totalcaja = abonos + totalventa + saldoini - egresos
            darqueo.Rows.Add("TOTAL CAJA", totalcaja)

        Else
            MsgBox("No haz seleccionado un id caja.", vbCritical)
        End If

    End Sub

    Private Sub tarqueo_CheckedChanged(sender As Object, e As EventArgs) Handles tarqueo.CheckedChanged

        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = False
        thasta.Enabled = False
        tfiltro.DataSource = Nothing
        Dim tdatos As DataTable = data.consultar("SELECT * FROM caja WHERE sucursal = '" + textosql(tsucursal.Text) + "' AND estado = 'ACTIVA'")
        tfiltro.Items.Clear()
        tfiltro.Items.Add("INCLUIR TODOS")

        For Each r As DataRow In tdatos.Rows
            tfiltro.Items.Add(r("id").ToString() + "-" + r("nombre").ToString())

        Next

        tfiltro.SelectedIndex = 0

        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
        lfiltro.Text = "Selecciona la caja"
        bimprimir.Text = "Imprimir Arqueo"
        tsucursal.Enabled = True
        lsucursales.Text = "Sucursales"
    End Sub

    ''' <summary>
    ''' One document serves both the preview and ImprimirTicket. WithEvents connects its PrintPage
    ''' event to pdTicket_PrintPage.
    ''' </summary>
    Private WithEvents pdTicket As New Printing.PrintDocument

    ''' <summary>
    ''' Prints the current darqueo contents to the default printer on a 3.15 in by 10 in page. It
    ''' relies on arqueo having filled darqueo beforehand.
    ''' </summary>
    Public Sub ImprimirTicket()
        ' Reiniciar índice de fila antes de imprimir
        rowIndex = 0
        ' Fresh PrinterSettings point the job at the default printer. The controller set next
        ' sends pages to the printer and shows a progress dialog.
        pdTicket.PrinterSettings = New PrinterSettings()
        ' The preview window (Mono's PrintPreviewControl) leaves its preview controller on the document.
        pdTicket.PrintController = New PrintControllerWithStatusDialog(New StandardPrintController())
        pdTicket.DefaultPageSettings.PaperSize = New PaperSize("POS80", 315, 1000) ' Ticket angosto 80mm
        pdTicket.DefaultPageSettings.Margins = New Margins(5, 5, 5, 5)
        pdTicket.Print()
    End Sub

    ''' <summary>
    ''' Draws one ticket page: the header, then as many darqueo rows as fit starting at rowIndex. It
    ''' requests another page when the next row does not fit, and draws the footer after the last
    ''' row.
    ''' </summary>
    Private Sub pdTicket_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles pdTicket.PrintPage

        Using fontTitulo As New Font("Consolas", 13, FontStyle.Bold), fontNormal As New Font("Consolas", 10, FontStyle.Regular), fontBold As New Font("Consolas", 10, FontStyle.Bold), fontResaltado As New Font("Consolas", 12, FontStyle.Bold)

        ' A fixed en-US culture is used both to parse text values and to format output, so amounts
        ' print as 1,234.50 whatever the machine culture is.
        Dim formatCulture As System.Globalization.CultureInfo = System.Globalization.CultureInfo.GetCultureInfo("en-US")


        Dim x As Integer = e.MarginBounds.Left
        Dim y As Integer = e.MarginBounds.Top


        ' Variables locales
        Dim lineHeight As Integer = CInt(fontNormal.GetHeight(e.Graphics)) + 4
        ' With the 3.15 in paper and 0.05 in margins, MarginBounds is 305 wide, so maxWidth is 285
        ' and the value column is 285 - 115 = 170.
        Dim maxWidth As Integer = e.MarginBounds.Width - 20

        ' Anchos de columnas normales
        Dim colDescWidth As Integer = 115
        Dim colTotalWidth As Integer = maxWidth - colDescWidth
        'fin config columnas

        Dim formatoDerecha As New StringFormat()
        formatoDerecha.Alignment = StringAlignment.Far
        formatoDerecha.LineAlignment = StringAlignment.Near


        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' --- Encabezado ---
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        e.Graphics.DrawString(f_menu.tnombrecomercial.Text, fontTitulo, Brushes.Black, New RectangleF(x, y, e.MarginBounds.Width, lineHeight + 4), New StringFormat() With {.Alignment = StringAlignment.Center})
        y += (lineHeight + 12)


        e.Graphics.DrawString("ARQUEO DE CAJA", fontTitulo, Brushes.Black, x, y)
        y += (lineHeight + 4)

        e.Graphics.DrawString("Fecha: " & Date.Now.ToString("dd/MM/yyyy HH:mm"), fontNormal, Brushes.Black, x, y)
        y += lineHeight
        e.Graphics.DrawString("Número : " + idcaja, fontNormal, Brushes.Black, x, y)
        y += lineHeight

        e.Graphics.DrawString("Nombre : " + nombrecaja, fontNormal, Brushes.Black, x, y)
        y += lineHeight


        y += 4
        ' Línea separadora
        e.Graphics.DrawString(New String("-"c, 32), fontNormal, Brushes.Black, x, y)
        y += lineHeight

        ' --- Items paginables ---
        While rowIndex < darqueo.Rows.Count
            Dim row As DataGridViewRow = darqueo.Rows(rowIndex)
            ' The grid's blank new-row placeholder is skipped.
            If row.IsNewRow Then
                rowIndex += 1
                Continue While
            End If

            ' Leer concepto y valor (columnas 0 y 1)
            Dim concepto As String = (If(row.Cells(0).Value Is Nothing, "", row.Cells(0).Value.ToString())).Trim()
            ' Concepts are cut to 20 characters so they stay within the 115-wide description
            ' column.
            If concepto.Length > 20 Then concepto = concepto.Substring(0, 20)

            ' Parseo robusto del valor
            Dim valorRaw As Object = row.Cells(1).Value
            Dim valorDecimal As Decimal = 0D
            Dim valorValido As Boolean = False
            If valorRaw Is Nothing Then
                valorValido = True ' para mostrar vacío sin error
            Else
                ' Numeric cells, such as the raw resumen values, are converted directly to
                ' Decimal.
                If TypeOf valorRaw Is Decimal OrElse TypeOf valorRaw Is Double OrElse TypeOf valorRaw Is Single OrElse TypeOf valorRaw Is Integer OrElse TypeOf valorRaw Is Long OrElse TypeOf valorRaw Is Short Then
                    valorDecimal = Convert.ToDecimal(valorRaw)
                    valorValido = True
                Else
                    ' Text values have spaces and commas removed and are then parsed with en-US
                    ' rules. For example, "1,234.50" becomes 1234.50.
                    Dim s As String = valorRaw.ToString().Replace(" ", "").Replace(",", "")
                    If Decimal.TryParse(s, System.Globalization.NumberStyles.Any, formatCulture, valorDecimal) Then
                        valorValido = True
                    End If
                End If
            End If

            Dim valorTextoMostrado As String = ""
            ' A row with no concept shows no value, so the blank spacer rows stay empty.
            If concepto <> "" Then
                If valorValido Then
                    valorTextoMostrado = valorDecimal.ToString("#,##0.00", formatCulture)
                Else
                    ' Text that fails to parse is printed exactly as stored.
                    valorTextoMostrado = If(valorRaw Is Nothing, "", valorRaw.ToString())
                End If
            End If


            ' Detectar secciones para estilo
            Dim conceptoUpper As String = concepto.ToUpperInvariant()
            ' Section titles are matched case-insensitively against the fixed names used in
            ' arqueo.
            Dim esSeccion As Boolean = (conceptoUpper = "VENTAS" OrElse conceptoUpper = "FORMAS DE PAGO" OrElse conceptoUpper = "GASTOS" OrElse conceptoUpper = "RESUMEN CAJA")
            Dim esTotalFinal As Boolean = (conceptoUpper = "TOTAL CAJA")

            ' Salto de página si no cabe
            If y + lineHeight > e.MarginBounds.Bottom Then
                ' The check runs before drawing, so the row that does not fit is printed first on
                ' the next page, where rowIndex still points at it.
                e.HasMorePages = True
                Return
            End If

            ' Section titles get 6 units of extra space above them and print in bold across the
            ' full width.
            If esSeccion Then
                ' Sección: negrita sobre su propia línea
                y += 6

                e.Graphics.DrawString(concepto, fontBold, Brushes.Black, New RectangleF(x, y, maxWidth, lineHeight))
                y += lineHeight
            ElseIf esTotalFinal Then
                ' Total en caja: más grande y derecha
                y += 6
                e.Graphics.DrawString(concepto, fontResaltado, Brushes.Black, New RectangleF(x, y, colDescWidth, lineHeight + 6))
                ' The value rectangle starts 6 units left of where the concept column ends and is
                ' right-aligned, so totals line up at the right edge.
                e.Graphics.DrawString(valorTextoMostrado, fontResaltado, Brushes.Black, New RectangleF(x + colDescWidth - 6, y, colTotalWidth, lineHeight + 6), formatoDerecha)
                y += (lineHeight + 10)

            Else
                ' Línea normal
                If (concepto = "" AndAlso valorTextoMostrado = "") Then
                    ' Línea vacía
                    y += lineHeight \ 2
                Else
                    ' Ordinary rows print the concept on the left and the formatted value
                    ' right-aligned. Rows empty in both columns only advance half a line.
                    e.Graphics.DrawString(concepto, fontNormal, Brushes.Black, New RectangleF(x, y, colDescWidth, lineHeight))
                    e.Graphics.DrawString(valorTextoMostrado, fontNormal, Brushes.Black, New RectangleF(x + colDescWidth - 6, y, colTotalWidth, lineHeight), formatoDerecha)
                    y += lineHeight
                End If


            End If

            rowIndex += 1
        End While

        ' --- Pie de página ---
        y += 6
        ' The separator and footer appear once, on the last page, after every row has been drawn.
        e.Graphics.DrawString(New String("-"c, 32), fontNormal, Brushes.Black, x, y)
        y += lineHeight
        e.Graphics.DrawString("Quaritix Creative", fontBold, Brushes.Black, x, y)

        e.HasMorePages = False
        ' rowIndex is reset so that the next preview or print starts from the first row.
        rowIndex = 0 ' reset para la próxima impresión
        End Using

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    ''' <summary>
    ''' Opens the inventory-by-date form directly; no filters from this form are applied.
    ''' </summary>
    Private Sub r_inventarioxfecha_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles r_inventarioxfecha.LinkClicked
        f_rinventariosal.Show()

    End Sub

    ''' <summary>
    ''' Abonos report setup. tfiltro lists the branch's active cajas as "id-nombre", and the Abonos
    ''' case splits the selection into idcaja and nombrecaja.
    ''' </summary>
    Private Sub tabonos_CheckedChanged(sender As Object, e As EventArgs) Handles tabonos.CheckedChanged
        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        bimprimir.Text = "Imprimir Abonos"
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = True
        tfiltro.Enabled = True
        lfiltro.Text = "Selecciona Vendedor"
        tfiltro.DataSource = Nothing

        Dim tdatos As DataTable = data.consultar("SELECT * FROM caja WHERE sucursal = '" + textosql(tsucursal.Text) + "' AND estado = 'ACTIVA'")
        tfiltro.Items.Clear()
        tfiltro.Items.Add("INCLUIR TODOS")

        For Each r As DataRow In tdatos.Rows
            tfiltro.Items.Add(r("id").ToString() + "-" + r("nombre").ToString())

        Next

        tfiltro.SelectedIndex = 0


        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
        lfiltro.Text = "Selecciona la caja"

    End Sub

    Private Sub tgastosxcaja_CheckedChanged(sender As Object, e As EventArgs) Handles tgastosxcaja.CheckedChanged

        Dim tdatos As DataTable = data.consultar("SELECT * FROM caja WHERE sucursal = '" + textosql(tsucursal.Text) + "' AND estado = 'ACTIVA'")
        tfiltro.Items.Clear()
        For Each r As DataRow In tdatos.Rows
            tfiltro.Items.Add(r("id").ToString() + "-" + r("nombre").ToString())

        Next

        ' A selection is made only when the branch has at least one active caja.
        If tfiltro.Items.Count > 0 Then tfiltro.SelectedIndex = 0


        tfiltro.DropDownStyle = ComboBoxStyle.DropDownList
        lfiltro.Text = "Selecciona la caja"

        bimprimirenticket.Visible = False

        lcodigo.Visible = False
        tcodigo.Visible = False
        tdesde.Enabled = True
        thasta.Enabled = True
        tsucursal.Enabled = False
        lsucursales.Text = "Sucursales (N/A)"
        bimprimir.Text = "Imprimir Gastos x Caja"
    End Sub

End Class
