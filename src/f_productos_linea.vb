Public Class f_productos_linea
    Private data As New conexion

    Private Sub f_productos_linea_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Productos_lineaTableAdapter.Fill(Me.DteproDataSet.productos_linea)

    End Sub

    Private Sub bregistrar_Click(sender As Object, e As EventArgs) Handles bregistrar.Click
        ' Verificar si ya existe la descripción del producto
        Dim productoExistente As Boolean = False

        ' Recorrer las filas del DataGridView (ddatos)
        For Each fila As DataGridViewRow In ddatos.Rows
            If Not fila.IsNewRow Then
                ' Verificar si el valor de la celda coincide con la descripción de la línea
                If fila.Cells(1).Value.ToString() = tdescripcion.Text.Trim() Then
                    productoExistente = True
                    Exit For
                End If
            End If
        Next

        If productoExistente Then
            ' El producto ya existe, mostrar mensaje de error
            MessageBox.Show("El producto ya existe en la lista.", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' El producto no existe, proceder con el registro
            data.ejecutarcomandoOledb("Insert into productos_linea (descripcion) values ('" & tdescripcion.Text.Trim().Replace("\", "\\").Replace("'", "''") & "')")
            f_productos_registro.tlinea.DataSource = data.consultar("Select * from productos_linea order by descripcion")
            f_productos_registro.tlinea.DisplayMember = "descripcion"
            MessageBox.Show("Producto registrado con éxito.", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Productos_lineaTableAdapter.Fill(Me.DteproDataSet.productos_linea)

        End If
    End Sub

    Private Sub ddatos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellEndEdit
        ' Verifica si los índices de fila y columna son válidos
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            ' Acceder al valor de la celda editada
            Dim valor = ddatos.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            MessageBox.Show("Contenido de la celda " & e.ColumnIndex & ": " & Convert.ToString(valor), "Celda editada")
            data.ejecutarcomandoOledb("Update productos_linea")
        End If
    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        If e.ColumnIndex = 2 Then ' Aquí, asumes que la columna de íconos es la tercera (índice 2)
            f_menu.dconsulta.DataSource = data.consultar("Select * from  productos where linea = '" & ddatos.CurrentRow.Cells(1).Value.ToString.Replace("\", "\\").Replace("'", "''") & "' limit 1")
            If f_menu.dconsulta.RowCount > 0 Then
                MsgBox("Debes desligar esta linea al los productos que tienes enlazados con esta.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Else
                Dim dato As MsgBoxResult = MsgBox("Desea eliminar este producto? ", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
                If dato = MsgBoxResult.Yes Then
                    data.ejecutarcomandoOledb("delete from productos_linea where id = '" & ddatos.CurrentRow.Cells(0).Value & "'")
                    f_productos_registro.tlinea.DataSource = data.consultar("Select * from productos_linea")
                    f_productos_registro.tlinea.DisplayMember = "descripcion"
                    ddatos.Rows.Remove(ddatos.CurrentRow) 'elimina fila seleccionada
                Else
                    ddatos.ClearSelection()
                End If
            End If

        End If
    End Sub
End Class
