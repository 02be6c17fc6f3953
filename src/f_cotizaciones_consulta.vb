Public Class f_cotizaciones_consulta
    ' Instancia de la clase de conexión a la base de datos
    Dim data As New conexion

    Private Sub f_cotizaciones_consulta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Verificar si el campo estado existe en cotizaciones_detalle, si no, crearlo
        VerificarCampoEstadoCotizaciones()

        ' Actualizar cotizaciones existentes con estado en blanco
        ActualizarEstadosExistentesEnBlanco()

        ' Cargar estados en el AdvTree1
        CargarEstadosEnAdvTree()
    End Sub

    Private Sub VerificarCampoEstadoCotizaciones()
        Try
            ' Verificar si el campo estado ya existe en cotizaciones_detalle
            Dim dtColumns As DataTable = data.consultar("SHOW COLUMNS FROM cotizaciones_detalle LIKE 'estado'")

            If dtColumns.Rows.Count = 0 Then
                ' El campo no existe, crearlo
                data.ejecutarcomandoOledb("ALTER TABLE cotizaciones_detalle ADD COLUMN estado VARCHAR(20) DEFAULT 'PENDIENTE'")

                ' Si se crea el campo, actualizar todas las existentes que estén en blanco
                data.ejecutarcomandoOledb("UPDATE cotizaciones_detalle SET estado = 'PENDIENTE' WHERE estado IS NULL OR estado = ''")
            End If

        Catch ex As Exception
            MsgBox("Error al verificar/crear el campo estado en cotizaciones_detalle: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub ActualizarEstadosExistentesEnBlanco()
        Try
            ' Actualizar cotizaciones existentes con estado en blanco a PENDIENTE
            data.ejecutarcomandoOledb("UPDATE cotizaciones_detalle SET estado = 'PENDIENTE' WHERE estado IS NULL OR estado = ''")
        Catch ex As Exception
            MsgBox("Error al actualizar estados vacíos: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Function ObtenerCantidadEstado(ByVal estado As String) As Integer
        Try
            Dim dtCantidad As DataTable = data.consultar("SELECT COUNT(DISTINCT idoperacion) AS cantidad FROM cotizaciones_detalle WHERE estado = '" & estado.Replace("'", "''") & "' AND totalapagar > 0")
            If dtCantidad.Rows.Count > 0 Then
                Return CInt(Val(dtCantidad.Rows(0)!cantidad.ToString()))
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Sub CargarEstadosEnAdvTree()
        Try
            ' Limpiar nodos existentes
            AdvTree1.Nodes.Clear()

            ' Obtener cantidades de cada estado
            Dim cantidadPendiente As Integer = ObtenerCantidadEstado("PENDIENTE")
            Dim cantidadAutorizado As Integer = ObtenerCantidadEstado("AUTORIZADO")
            Dim cantidadProcesado As Integer = ObtenerCantidadEstado("PROCESADO")
            Dim cantidadSuspendido As Integer = ObtenerCantidadEstado("SUSPENDIDO")

            ' Crear nodo principal PENDIENTE
            Dim nodoPendiente As New DevComponents.AdvTree.Node("PENDIENTE (" & cantidadPendiente & ")")
            nodoPendiente.Name = "PENDIENTE"
            nodoPendiente.Tag = "PENDIENTE"

            ' Crear nodo principal AUTORIZADO
            Dim nodoAutorizado As New DevComponents.AdvTree.Node("AUTORIZADO (" & cantidadAutorizado & ")")
            nodoAutorizado.Name = "AUTORIZADO"
            nodoAutorizado.Tag = "AUTORIZADO"

            ' Crear nodo principal PROCESADO
            Dim nodoProcesado As New DevComponents.AdvTree.Node("PROCESADO (" & cantidadProcesado & ")")
            nodoProcesado.Name = "PROCESADO"
            nodoProcesado.Tag = "PROCESADO"

            ' Crear nodo principal SUSPENDIDO
            Dim nodoSuspendido As New DevComponents.AdvTree.Node("SUSPENDIDO (" & cantidadSuspendido & ")")
            nodoSuspendido.Name = "SUSPENDIDO"
            nodoSuspendido.Tag = "SUSPENDIDO"

            ' Agregar nodos al AdvTree1
            AdvTree1.Nodes.Add(nodoPendiente)
            AdvTree1.Nodes.Add(nodoAutorizado)
            AdvTree1.Nodes.Add(nodoProcesado)
            AdvTree1.Nodes.Add(nodoSuspendido)

            ' Expandir todos los nodos
            AdvTree1.ExpandAll()

        Catch ex As Exception
            MsgBox("Error al cargar estados en el árbol: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub CargarCotizacionesPorEstado(ByVal estado As String)
        Try
            ' Mostrar todas las cotizaciones que tengan el campo estado igual al estado seleccionado
            ddatos.DataSource = data.consultar("SELECT * FROM cotizaciones_detalle WHERE " &
           "estado = '" & estado.Replace("'", "''") & "' AND totalapagar > '0' " &
           "GROUP BY idoperacion")
        Catch ex As Exception
            MsgBox("Error al cargar cotizaciones por estado: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub bbuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbuscar.Click
        ' Buscar cotizaciones por nombre o número de cotización
        ddatos.DataSource = data.consultar("SELECT * FROM cotizaciones_detalle WHERE " &
     "(nombre LIKE '%" & tbuscar.Text.Replace("\", "\\").Replace("'", "''") & "%' AND totalapagar > '0') " &
     "OR (idoperacion LIKE '%" & tbuscar.Text.Replace("\", "\\").Replace("'", "''") & "%' AND totalapagar > '0') " &
     "GROUP BY idoperacion")
    End Sub

    Private Sub AdvTree1_NodeClick(ByVal sender As Object, ByVal e As DevComponents.AdvTree.TreeNodeMouseEventArgs) Handles AdvTree1.NodeClick
        If e.Node Is Nothing Then
            Return
        End If

        If e.Node.Tag Is Nothing Then
            Return
        End If

        ' Cargar cotizaciones por estado seleccionado
        CargarCotizacionesPorEstado(e.Node.Tag.ToString())
    End Sub

    Private Sub ddatos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Maneja los clics en las celdas del DataGridView ddatos
        ' Verifica si se ha hecho clic en una celda válida
        ' Si el RowIndex es menor que 0, significa que se hizo clic en la cabecera del DataGridView
        ' Si se hizo clic en la columna "ver" (índice 15)
        ' Copia el valor de la celda "idoperacion" (índice 13) al control tidoperacion del formulario f_cotizaciones
        ' Ejecuta el botón bbuscarcotizacion en el formulario f_cotizaciones
        ' Cierra el formulario actual
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        ' Verificar si se hizo clic en la columna "ver" (índice 15)
        If e.ColumnIndex = 15 Then
            f_cotizaciones.tidoperacion.Text = CStr(ddatos.CurrentRow.Cells(13).Value)
            f_cotizaciones.bbuscarcotizacion.PerformClick()
            Me.Close()
        End If

        ' Verificar si se hizo clic en la columna imprimir (índice 16)
        If e.ColumnIndex = 16 Then
            If f_menu.tipodecotizacion = "si" Then
                f_rcotizaciones.idoperacion = CInt(ddatos.CurrentRow.Cells(13).Value)
                f_rcotizaciones.Show()
            Else

                f_cotizacion_normal.idoperacion = CInt(ddatos.CurrentRow.Cells(13).Value)
                f_cotizacion_normal.Show()

            End If
        End If

        ' Verificar si se hizo clic en la columna eliminar (índice 18)
        If e.ColumnIndex = 18 Then
            ' Primer mensaje de confirmación
            Dim resultado As DialogResult = MessageBox.Show("⚠ ¿Está seguro que desea eliminar este registro?" & vbCrLf & vbCrLf & "Esta acción no se puede deshacer.", "Confirmar eliminación", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

            If resultado = DialogResult.No Then
                Exit Sub
            End If

            ' Segundo paso: solicitar contraseña
            TopMost = False
            Dim clave As String = InputBox("🔐 Ingrese contraseña de administrador:", "Autorización requerida")
            TopMost = True

            If clave = "" Then
                MsgBox("⚠ Debe ingresar la contraseña para continuar.", MsgBoxStyle.Exclamation, "Aviso")
                Exit Sub
            End If

            ' Verificar contraseña en la tabla usuarios usando el campo contrasena
            Dim dtClave As DataTable = data.consultar("SELECT * FROM usuarios WHERE contrasena = '" & clave.Replace("\", "\\").Replace("'", "''") & "' AND rol = 'ADMINISTRADOR'")

            If dtClave.Rows.Count > 0 Then
                ' Eliminar de cotizaciones_detalle usando el ID de la columna actual (índice 0)
                data.ejecutarcomandoOledb("DELETE FROM cotizaciones_detalle WHERE idoperacion = '" & ddatos.CurrentRow.Cells(0).Value.ToString().Replace("'", "''") & "'")

                ddatos.Rows.Remove(ddatos.CurrentRow)

                MsgBox("🗑 Registro eliminado correctamente.", MsgBoxStyle.Information, "Proceso completado")
                ' Recargar el árbol para actualizar las cantidades
                CargarEstadosEnAdvTree()
            Else
                MsgBox("❌ Contraseña incorrecta o sin permisos de administrador.", MsgBoxStyle.Critical, "Acceso denegado")
            End If
        End If
    End Sub
End Class
