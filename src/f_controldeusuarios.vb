Imports System.Data.OleDb
Public Class f_controldeusuarios

    Dim data As New conexion

    ' Duplica las barras invertidas y las comillas simples para que el valor no rompa la sentencia SQL
    Private Function textosql(ByVal valor As Object) As String
        Return Convert.ToString(valor).Replace("\", "\\").Replace("'", "''")
    End Function

    Private Sub f_controldeusuarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '         *************************************************************************************************************
        'llena el combo box de sucursales 
        f_menu.dconsulta.DataSource = data.consultar("Select * from sucursales")
        Dim tlistasucursales As DataTable = data.consultar("SELECT * FROM sucursales")
        tsucursal.Items.Clear()
        For Each row As DataRow In tlistasucursales.Rows
            tsucursal.Items.Add(row("nombre").ToString)
        Next
        trol.Text = "ADMINISTRADOR"
        tsucursal.Text = "SUC1"

        '         ****************************************** Llenar label con datos de configuracion ************************
        f_menu.dconsulta.DataSource = data.consultar("Select * from datosgenerales")
        tnombrecomercial.Text = f_menu.dconsulta.Rows(0).Cells("nombrecomercialamostrar").Value.ToString
        tactividad.Text = f_menu.dconsulta.Rows(0).Cells("actividad").Value.ToString
        tnit.Text = f_menu.dconsulta.Rows(0).Cells("nit").Value.ToString
        tnrc.Text = f_menu.dconsulta.Rows(0).Cells("nrc").Value.ToString


        '         ****************************************** Llenar dataGrid view *******************************************
        Me.UsuariosTableAdapter.Fill(Me.DteproDataSet.usuarios)

        ' Recorrer las filas del DataGridView y agregar contraseñas ficticias a la columna de contraseña
        For Each row As DataGridViewRow In ddatos.Rows
            ' Verificar si la fila no está vacía (para evitar errores)
            If Not row.IsNewRow Then
                ' Agregar contraseñas ficticias a la columna de contraseña
                row.Cells(2).Value = "●●●●●●●●" ' La contraseña está en la columna con índice 2
            End If
        Next

    End Sub

    Private Sub bregistrar_Click(sender As Object, e As EventArgs) Handles bregistrar.Click
        If tusuario.Text.Length > 1 AndAlso tcontrasena.Text.Length > 1 AndAlso trol.Text.Length > 1 Then
            data.ejecutarcomandoOledb("Insert into usuarios (usuario, contrasena, rol, sucursal) VALUES ('" & textosql(tusuario.Text) & "', '" & textosql(tcontrasena.Text) & "', '" & textosql(trol.Text) & "', '" & textosql(tsucursal.Text) & "')")

            '         ****************************************** Llenar dataGrid view *******************************************
            Me.UsuariosTableAdapter.Fill(Me.DteproDataSet.usuarios)

            ' Recorrer las filas del DataGridView y agregar contraseñas ficticias a la columna de contraseña
            For Each row As DataGridViewRow In ddatos.Rows
                ' Verificar si la fila no está vacía (para evitar errores)
                If Not row.IsNewRow Then
                    ' Agregar contraseñas ficticias a la columna de contraseña
                    row.Cells(2).Value = "●●●●●●●●" ' La contraseña está en la columna con índice 2
                End If
            Next

        Else
            MessageBox.Show("Uno o más campos tienen 1 carácter o están vacíos.", "Error en Validación", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If


    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Verificar si la celda se hizo clic es en la columna EDIT
        If e.ColumnIndex = 5 Then
            Dim resultado As DialogResult = MessageBox.Show("¿Desea actualizar los datos seleccionados?", "Confirmación de Actualización", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' Verificar la respuesta del usuario
            If resultado = DialogResult.Yes Then

                If ddatos.CurrentRow.Cells(2).Value = "●●●●●●●●" Then

                    data.ejecutarcomandoOledb("Update usuarios SET " & _
                                              "usuario = '" & textosql(ddatos.CurrentRow.Cells(1).Value) & "', " & _
                                              "rol = '" & textosql(ddatos.CurrentRow.Cells(3).Value) & "', " & _
                                              "sucursal = '" & textosql(ddatos.CurrentRow.Cells(4).Value) & "' " & _
                                              "where id = '" & textosql(ddatos.CurrentRow.Cells(0).Value) & "'")

                Else
                    data.ejecutarcomandoOledb("Update usuarios SET " & _
                                              "usuario = '" & textosql(ddatos.CurrentRow.Cells(1).Value) & "', " & _
                                              "contrasena = '" & textosql(ddatos.CurrentRow.Cells(2).Value) & "', " & _
                                              "rol = '" & textosql(ddatos.CurrentRow.Cells(3).Value) & "', " & _
                                              "sucursal = '" & textosql(ddatos.CurrentRow.Cells(4).Value) & "' " & _
                                              "where id = '" & textosql(ddatos.CurrentRow.Cells(0).Value) & "'")

                End If

                ' Mostrar mensaje de éxito
                MessageBox.Show("Datos actualizados correctamente.", "Actualización Exitosa", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ddatos.CurrentRow.Cells(2).Value = "●●●●●●●●"


            Else

            End If
        End If


        If e.ColumnIndex = 6 Then
            Dim resultado As DialogResult = MessageBox.Show("¿Desea elimiar los datos seleccionados?", "Confirmación de Actualización", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' Verificar la respuesta del usuario
            If resultado = DialogResult.Yes Then

                data.ejecutarcomandoOledb("Delete from usuarios where id ='" & textosql(ddatos.CurrentRow.Cells(0).Value) & "'")
                ddatos.Rows.Remove(ddatos.CurrentRow)

            Else

            End If
        End If


    End Sub
End Class
