Option Strict Off
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Public Class f_rcaja
    Dim data As New conexion
    Private Sub f_caja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tsucursal.DataSource = data.consultar("Select * from sucursales order by nombre")
        tsucursal.ValueMember = "nombre"
    End Sub

    ''' <summary>
    ''' Returns an empty string for Nothing and otherwise the value escaped by
    ''' MySqlHelper.EscapeString, so text from the form can sit inside the single-quoted literals of
    ''' the SQL built below.
    ''' </summary>
    Private Function sqltexto(ByVal valor As String) As String
        If valor Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(valor)
    End Function

    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click
        If tcontrasena.Text.Trim = "" Then
            MsgBox("Debes ingresar una contraseña para la caja.", MsgBoxStyle.Exclamation, "Validación")
            tcontrasena.Focus()
            Exit Sub
        ElseIf tapertura.Text.Trim = "" Then
            MsgBox("Debes ingresar el monto de apertura.", MsgBoxStyle.Exclamation, "Validación")
            tapertura.Focus()
            Exit Sub
        End If
        ' Day zero for fechainicio_count; bbuscar_Click uses the same base date, so changing one
        ' without the other shifts every search range.
        Dim dateindicecaja As DateTime = "1/1/2024"
        ' Whole days from the base date to today, for example 31 January 2024 gives 30, stored so
        ' that searches compare integers instead of dates.
        Dim fechainiciocount As Integer = DateDiff(DateInterval.Day, dateindicecaja, DateTime.Now.Date)
        ' Every new register starts with estado ACTIVA, which is what bactivas_Click lists;
        ' tnombre is not checked for empty.
        data.ejecutarcomandoOledb("INSERT INTO `caja` (`fechainicio`, `fechainicio_count`, `nombre`, `contrasena`, `sucursal`, `apertura`, `estado`) VALUES ('" & DateTime.Now & "', '" & fechainiciocount & "', '" & sqltexto(tnombre.Text) & "', '" & sqltexto(tcontrasena.Text) & "', '" & sqltexto(tsucursal.Text) & "', '" & sqltexto(tapertura.Text) & "', 'ACTIVA')")
        MsgBox("Nueva caja registrada exitosamente ✅", MsgBoxStyle.Information)
        tcontrasena.Clear()
        tapertura.Clear()
    End Sub

    Private Sub bbuscar_Click(sender As Object, e As EventArgs) Handles bbuscar.Click
        Dim fechabase As Date = "1/1/2024"
        ' Both picker dates become day counts on the same scale as fechainicio_count, and the
        ' query includes both ends.
        Dim desde As Integer = DateDiff(DateInterval.Day, fechabase, tdesde.Value)
        Dim hasta As Integer = DateDiff(DateInterval.Day, fechabase, thasta.Value)
        ' An empty search box gives like '%%', which matches every name within the date range.
        ddatos.DataSource = data.consultar("Select * from caja where fechainicio_count >= '" & desde & "' and fechainicio_count <= '" & hasta & "' and nombre like '%" & sqltexto(tbuscar.Text) & "%'")
    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Only clicks in column 13 save the row, and the fields are read by cell position, so they
        ' depend on the column order that Select * returns for caja.
        If e.ColumnIndex = 13 Then
            Dim apertura As Single = ddatos.CurrentRow.Cells(6).Value
            Dim contrasena As String = ddatos.CurrentRow.Cells(4).Value
            Dim sucursal As String = ddatos.CurrentRow.Cells(5).Value
            Dim estado As String = ddatos.CurrentRow.Cells(12).Value

            ' The row to update is matched by the id in cell 0 of the current row.
            data.ejecutarcomandoOledb("Update caja set contrasena = '" & sqltexto(contrasena) & "' , sucursal = '" & sqltexto(sucursal) & "', apertura = '" & apertura & "', estado = '" & sqltexto(estado) & "' where id = '" & ddatos.CurrentRow.Cells(0).Value & "' ")
            MsgBox("Actualizado exitosamente", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub bactivas_Click(sender As Object, e As EventArgs) Handles bactivas.Click
        ddatos.DataSource = data.consultar("Select * from caja where estado = 'ACTIVA'")
        bactivas.Text = "Activas (" & ddatos.Rows.Count & ")"
    End Sub

    Private Sub bcerrada_Click(sender As Object, e As EventArgs) Handles bcerrada.Click
        ddatos.DataSource = data.consultar("Select * from caja where estado = 'CERRADA'")
        bcerrada.Text = "Cerrada (" & ddatos.Rows.Count & ")"
    End Sub
End Class
