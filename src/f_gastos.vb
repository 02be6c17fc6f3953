Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports MySql.Data.MySqlClient
Imports System.Globalization

Public Class f_gastos
    Dim data As New conexion

    Public Sub sumar()

        Dim total As Decimal = 0
        Dim valor As Decimal

        For Each row As DataGridViewRow In ddatos.Rows
            ' Verificar que la fila no sea la fila de la celda de entrada en blanco
            If Not row.IsNewRow Then
                ' Verificar si el valor de la celda se puede convertir a decimal
                If Decimal.TryParse(row.Cells(8).Value.ToString(), valor) Then
                    total += valor
                End If
            End If
        Next

        tsuma.Text = "Suma : " & total.ToString("F2")
    End Sub
    Private Sub f_gastos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tcaja.DataSource = data.consultar("SELECT id, CONCAT(id, ' - ', nombre) AS nombre_completo FROM caja")
        tcaja.DataSource = data.consultar("Select * from caja where estado = 'ACTIVA'")
        tcaja.DisplayMember = "nombre"
        tcaja.ValueMember = "id"


        tsucursal.DataSource = data.consultar("Select * from sucursales order by nombre")
        tsucursal.ValueMember = "nombre"

        tsucursalbuscar.DataSource = data.consultar("Select * from sucursales order by nombre")
        tsucursalbuscar.ValueMember = "nombre"

        AddHandler tcaja.SelectedIndexChanged, AddressOf Tcaja_SelectedIndexChanged


    End Sub

    Private Sub Tcaja_SelectedIndexChanged(sender As Object, e As EventArgs)
        If tcaja.SelectedValue IsNot Nothing Then
            Dim selectedCajaId As String = tcaja.SelectedValue.ToString() ' Obtener el valor seleccionado

            ' Consultar la sucursal asociada con la caja seleccionada
            Dim sucursalTable As DataTable = data.consultar("SELECT sucursal FROM caja WHERE id = " & selectedCajaId)

            ' Verificar si la consulta trajo alguna fila
            If sucursalTable.Rows.Count > 0 Then
                tsucursal.Text = sucursalTable.Rows(0)("sucursal").ToString() ' Actualizar el campo de texto con la sucursal
            Else
                tsucursal.Text = "No disponible" ' En caso de que no se encuentre la sucursal
            End If
        End If
    End Sub

    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click


        ' Obtener contraseña desde la tabla de caja
        f_menu.dconsulta.DataSource = data.consultar("Select * from caja where id = '" & tcaja.SelectedValue & "' ")
        Dim contrasenacaja As String = Nothing
        If f_menu.dconsulta.Rows.Count > 0 AndAlso f_menu.dconsulta.Rows(0).Cells(4).Value IsNot Nothing AndAlso Not IsDBNull(f_menu.dconsulta.Rows(0).Cells(4).Value) Then
            contrasenacaja = f_menu.dconsulta.Rows(0).Cells(4).Value.ToString()
        End If

        ' Comparar la contraseña ingresada con la obtenida de la base de datos
        If contrasenacaja IsNot Nothing AndAlso contrasenacaja = tcontrasena.Text Then
            ' Conversión de fechas a formatos numéricos

            ' Convertir fechas en números para `fecha_count`
            Dim fecha_base As Date = CDate("1/1/2024")
            Dim fecha_count As Integer = DateDiff(DateInterval.Day, fecha_base, tfecha.Value)

            ' Obtener IDs y nombres de caja y sucursal
            Dim caja As Integer = If(tcaja.SelectedValue IsNot Nothing, Convert.ToInt32(tcaja.SelectedValue), 0)
            ' Obtener el nombre de la caja desde el ComboBox
            Dim cajanombre As String = ""

            If TypeOf tcaja.SelectedItem Is DataRowView Then
                Dim selectedCajaRow As DataRowView = CType(tcaja.SelectedItem, DataRowView)
                cajanombre = selectedCajaRow("nombre").ToString()
            End If
            Dim valor As Decimal = 0 ' Valor por defecto en caso de error

            If Not String.IsNullOrEmpty(tvalor.Text) Then
                If Not Decimal.TryParse(tvalor.Text, valor) Then
                    MsgBox("El valor es invalido", MsgBoxStyle.Critical)
                    tvalor.Focus()
                    Exit Sub
                End If
            End If

            ' Insertar datos en la tabla `gastos`
            data.ejecutarcomandoOledb("INSERT INTO `gastos` " &
                                      "(`fecha`, `fecha_count`, `caja`, `caja_nombre`, `sucursal`, `descripcion`, `referencia`, `valor`) " &
                                      "VALUES ('" & tfecha.Value.Date & "', '" & fecha_count & "', '" & caja & "', '" & MySqlHelper.EscapeString(cajanombre) & "', '" & MySqlHelper.EscapeString(tsucursal.Text) & "', '" & MySqlHelper.EscapeString(tdescripcion.Text) & "', '" & MySqlHelper.EscapeString(treferencia.Text) & "', '" & valor.ToString(CultureInfo.InvariantCulture) & "')")

            MsgBox("Guardado exitosamente", MsgBoxStyle.Information)
            bnuevo.PerformClick()
        Else
            ' Si la contraseña es incorrecta, mostrar mensaje y seleccionar el campo de contraseña
            MsgBox("La contrasena es invalida", MsgBoxStyle.Critical)
            tcontrasena.Focus()
            tcontrasena.SelectAll()
        End If
    End Sub


    Private Sub tsucursal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tsucursal.SelectedIndexChanged, tsucursalbuscar.SelectedIndexChanged
        If tcaja.SelectedValue IsNot Nothing Then
            Dim selectedCajaId As String = tcaja.SelectedValue.ToString() ' Obtener el valor seleccionado

            ' Consultar la sucursal asociada con la caja seleccionada
            Dim sucursalTable As DataTable = data.consultar("SELECT sucursal FROM caja WHERE id = " & selectedCajaId)

            ' Verificar si la consulta trajo alguna fila
            If sucursalTable.Rows.Count > 0 Then
                tsucursal.Text = sucursalTable.Rows(0)("sucursal").ToString() ' Actualizar el campo de texto con la sucursal
            Else
                tsucursal.Text = "No disponible" ' En caso de que no se encuentre la sucursal
            End If
        End If
    End Sub

    Private Sub bborrar_Click(sender As Object, e As EventArgs) Handles bnuevo.Click
        tdescripcion.Clear()
        treferencia.Clear()
        tvalor.Clear()
    End Sub

    Private Sub tcaja_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles tcaja.SelectedIndexChanged

    End Sub

    Private Sub bbuscar_Click(sender As Object, e As EventArgs) Handles bbuscar.Click

        Dim fecha_base As Date = CDate("1/1/2024")
        Dim fecha_count As Integer = DateDiff(DateInterval.Day, fecha_base, tdesde.Value)
        Dim fecha_count2 As Integer = DateDiff(DateInterval.Day, fecha_base, thasta.Value)

        ddatos.DataSource = data.consultar("Select * from gastos where fecha_count >= '" & fecha_count & "' and fecha_count <= '" & fecha_count2 & "' and sucursal = '" & MySqlHelper.EscapeString(tsucursalbuscar.Text) & "' and caja_nombre like '%" & MySqlHelper.EscapeString(tbuscar.Text) & "%' or fecha_count >= '" & fecha_count & "' and fecha_count <= '" & fecha_count2 & "' and sucursal = '" & MySqlHelper.EscapeString(tsucursalbuscar.Text) & "' and descripcion like '%" & MySqlHelper.EscapeString(tbuscar.Text) & "%' ")
        sumar()

    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Verificar si se hizo clic en la columna de eliminar
        If e.ColumnIndex = 9 Then

            ' Consultar si la contraseña de administrador es válida
            f_menu.dconsulta.DataSource = data.consultar("Select * from usuarios where contrasena = '" & MySqlHelper.EscapeString(tcontrasenaadmin.Text) & "' and rol = 'ADMINISTRADOR' ")

            ' Si se encuentra un usuario con rol ADMINISTRADOR
            If f_menu.dconsulta.Rows.Count > 0 Then
                ' Confirmar la eliminación
                If MsgBox("Desea eliminar este producto? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Proceder a eliminar el registro de la base de datos
                    data.ejecutarcomandoOledb("delete from gastos where id = '" & ddatos.CurrentRow.Cells(0).Value & "'")

                    ' Eliminar la fila del DataGridView
                    ddatos.Rows.Remove(ddatos.CurrentRow)
                    sumar()
                Else
                    ddatos.ClearSelection()
                End If
            Else
                ' Si no se encuentra el administrador, mostrar un mensaje de error
                MsgBox("Contraseña invalida")
            End If

            ' Limpiar el campo de contraseña de administrador
            tcontrasenaadmin.Clear()
        End If
    End Sub

End Class
