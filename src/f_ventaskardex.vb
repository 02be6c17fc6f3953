''' <summary>
''' Lists kardex sales movements for a branch and date range, or every movement for one product
''' code, in the ddatos grid. Both searches load rows and then call sumar, which fills each row's
''' running balance and the total. Editing is gated by the contrasena field: the password box sets
''' it, CellBeginEdit reads it and saves the old code, and CellEndEdit writes the new code and
''' queues both codes on f_menu for a stock refresh.
''' </summary>
Public Class f_ventaskardex
    Dim data As New conexion
    ''' <summary>
    ''' Day offsets from fechainicio, matching the fecha_count column that the date search filters
    ''' on.
    ''' </summary>
    Public desde As Integer
    Public hasta As Integer
    Public fechainicio As Date = CDate("1/1/2024")
    Public llamadodesde As String
    ''' <summary>
    ''' Only the value "Aceptado" unlocks editing; any other value keeps the grid read-only.
    ''' </summary>
    Public contrasena As String
    Dim codigoanterior As String
    ''' <summary>
    ''' Sums each row's quantity (column 6) by branch: as income when the origin (column 14) is SUC1
    ''' to SUC5, and as an outflow when the destination (column 13) is one of them.
    ''' </summary>
    Sub sumar()
        Dim total1 As Single = 0
        Dim total2 As Single = 0
        Dim total3 As Single = 0
        Dim cont1 As Single = 0
        Dim ingresos1 As Single = 0
        Dim ingresos2 As Single = 0
        Dim ingresos3 As Single = 0
        Dim ingresos4 As Single = 0
        Dim ingresos5 As Single = 0
        Dim salidas1 As Single = 0
        Dim salidas2 As Single = 0
        Dim salidas3 As Single = 0
        Dim salidas4 As Single = 0
        Dim salidas5 As Single = 0

        For Each row As DataGridViewRow In ddatos.Rows
            cont1 = row.Cells(6).Value
            total3 = total3 + row.Cells(9).Value
            Select Case row.Cells(14).Value
                Case "SUC1"
                    ingresos1 = ingresos1 + cont1
                Case "SUC2"
                    ingresos2 = ingresos2 + cont1
                Case "SUC3"
                    ingresos3 = ingresos3 + cont1
                Case "SUC4"
                    ingresos4 = ingresos4 + cont1
                Case "SUC5"
                    ingresos5 = ingresos5 + cont1

            End Select
            ' For non-administrators, destinations outside the five branches are masked before the
            ' outflow check, so masked rows add no outflow.
            If f_menu.trol.Text <> "ADMINISTRADOR" Then
                Dim destino As String = row.Cells(13).Value
                If destino <> "SUC1" AndAlso destino <> "SUC2" AndAlso destino <> "SUC3" AndAlso destino <> "SUC4" AndAlso destino <> "SUC5" Then
                    row.Cells(13).Value = "*****"
                End If
            End If

            Select Case row.Cells(13).Value
                Case "SUC1"
                    salidas1 = salidas1 + cont1
                Case "SUC2"
                    salidas2 = salidas2 + cont1
                Case "SUC3"
                    salidas3 = salidas3 + cont1
                Case "SUC4"
                    salidas4 = salidas4 + cont1
                Case "SUC5"
                    salidas5 = salidas5 + cont1
            End Select
            ' Column 16 holds the running net up to this row: if row 1 brings 10 into SUC1 and row
            ' 2 sends 4 to SUC2, the rows show 10 and then 6.
            row.Cells(16).Value = Math.Round(ingresos1 + ingresos2 + ingresos3 + ingresos4 + ingresos5 - (salidas1 + salidas2 + salidas3 + salidas4 + salidas5), 2)

        Next
        total1 = total1 + ingresos1 + ingresos2 + ingresos3 + ingresos4 + ingresos5 - (salidas1 + salidas2 + salidas3 + salidas4 + salidas5)
        ' The sales view totals column 9; every other title shows the final net balance.
        If ttitulo.Text = "Productos Vendidos" Then
            total2 = total3
        Else
            total2 = total1
        End If
        ttotal.Text = "" & total2.ToString("n2")
    End Sub
    Private Sub f_ventaskardex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts locked, because any value other than "Aceptado" blocks edits.
        contrasena = "Rechazo"
    End Sub
    Private Sub bbuscar_Click(sender As Object, e As EventArgs) Handles bbuscar.Click
        If llamadodesde = "facturacion" Then
            ddatos.Columns(15).Visible = False
            ddatos.Columns(16).Visible = False
        Else
            ddatos.Columns(15).Visible = True
            ddatos.Columns(16).Visible = True
        End If
        ' Converts the picked dates to day counts from 1/1/2024; for example, 3 January 2024 gives
        ' 2.
        desde = DateDiff(DateInterval.Day, fechainicio, CDate(tdesde.Value.Date))
        hasta = DateDiff(DateInterval.Day, fechainicio, CDate(thasta.Value.Date))

        ' Text typed for the branch is escaped before it goes into the query. The numeric offsets
        ' are compared as quoted values.
        ddatos.DataSource = data.consultar("Select * from kardex where fecha_count >= '" & desde & "' and fecha_count <= '" & hasta & "' and desde = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(tsucursal.Text) & "' and metodo = 'VENTA'")
        sumar()
        ' Hidden after sumar has filled it, so the running balance is shown only in the code
        ' search.
        ddatos.Columns(16).Visible = False
    End Sub

    Private Sub bbuscarxcodigo_Click(sender As Object, e As EventArgs) Handles bbuscarxcodigo.Click
        ddatos.DataSource = data.consultar("Select * from kardex where codigo = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(tcodigo.Text) & "'")
        sumar()
        ddatos.Columns(16).Visible = True
    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick

    End Sub

    Private Sub ddatos_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles ddatos.CellBeginEdit
        ' Only the code column can be edited, and only once unlocked. The old code is kept so
        ' CellEndEdit can queue it with the new one.
        If contrasena = "Aceptado" AndAlso e.ColumnIndex = 5 Then
            codigoanterior = Convert.ToString(ddatos.Rows(e.RowIndex).Cells(5).Value)
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub balerta_Click(sender As Object, e As EventArgs) Handles balerta.Click
        Dim contra1 As String
        contra1 = tcontrasena.Text
        Dim contra2 As String
        ' The expected entry is today's day, month and year joined without padding; for example, 5
        ' March 2024 gives "532024".
        contra2 = DateTime.Now.Day & DateTime.Now.Month & DateTime.Now.Year
        If contra1 = contra2 Then
            contrasena = "Aceptado"
            balerta.Image = My.Resources.atencion_azulx25
            MsgBox("Ahora puedes cambiar y modificar los codigos y actualizar su existencia", MsgBoxStyle.Information)
        Else
            contrasena = "Rechazada"
            MsgBox("Al poner la contraseña, podras solo cambiar el codigo y actualizar su existencia", MsgBoxStyle.Information)
            balerta.Image = My.Resources.atención_25
        End If
    End Sub

    ''' <summary>
    ''' Same check as balerta_Click, but it runs on each keystroke and shows no message, so editing
    ''' unlocks as soon as the text matches.
    ''' </summary>
    Private Sub tcontrasena_TextChanged(sender As Object, e As EventArgs) Handles tcontrasena.TextChanged
        Dim contra1 As String
        contra1 = tcontrasena.Text
        Dim contra2 As String
        contra2 = DateTime.Now.Day & DateTime.Now.Month & DateTime.Now.Year
        If contra1 = contra2 Then
            contrasena = "Aceptado"
            balerta.Image = My.Resources.atencion_azulx25
        Else
            contrasena = "Rechazada"
            balerta.Image = My.Resources.atención_25
        End If
    End Sub


    Private Sub ddatos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellEndEdit
        ' The new code (column 5) is written to its kardex row (id in column 0); both codes are queued for the stock refresh.
        Using cn As New MySql.Data.MySqlClient.MySqlConnection(conexion.ConexionActual()), cmd As New MySql.Data.MySqlClient.MySqlCommand("UPDATE kardex SET codigo = @codigo WHERE id = @id", cn)
            cmd.Parameters.AddWithValue("@codigo", ddatos.CurrentRow.Cells(5).Value.ToString)
            cmd.Parameters.AddWithValue("@id", ddatos.CurrentRow.Cells(0).Value)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        ' This handler runs only after CellBeginEdit let an edit begin, so codigoanterior holds
        ' the code shown before this edit.
        f_menu.dactualizarproductos.Rows.Add(codigoanterior)
        f_menu.dactualizarproductos.Rows.Add(ddatos.CurrentRow.Cells(5).Value)
        f_menu.actualizarexistencia()
        MsgBox("Codigo actualizado exitosamente", MsgBoxStyle.Information)
    End Sub

    Private Sub ttitulo_Click(sender As Object, e As EventArgs) Handles ttitulo.Click

    End Sub
End Class
