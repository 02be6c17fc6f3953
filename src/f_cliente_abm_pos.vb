Imports MySql.Data.MySqlClient

''' <summary>
''' Customer create/edit dialog of the POS, opened by f_buscar_cliente_pos (NUEVO / EDITAR).
''' The caller sets ModoEditar (and, to edit, idcliente and the fields); on OK the clientes row
''' (tipo CLIENTE) is saved and nombre holds the saved name.
''' </summary>
Public Class f_cliente_abm_pos

    Public ModoEditar As Boolean = False
    Public idcliente As Integer = 0
    Public nombre As String = ""
    Public dui As String = ""
    Public nit As String = ""
    Public telefono As String = ""

    Private Sub f_cliente_abm_pos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = If(ModoEditar, "Editar cliente", "Nuevo cliente")
        tnombre.Text = nombre
        tdui.Text = dui
        tnit.Text = nit
        ttelefono.Text = telefono
    End Sub

    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click
        If tnombre.Text.Trim = "" Then
            MsgBox("Debe ingresar el nombre.", MsgBoxStyle.Exclamation, "Aviso")
            tnombre.Focus()
            Exit Sub
        End If

        Dim sql As String
        If ModoEditar Then
            sql = "UPDATE clientes SET nombre = @nombre, dui = @dui, nit = @nit, telefono = @telefono WHERE id = @id"
        Else
            sql = "INSERT INTO clientes (nombre, dui, nit, telefono, tipo) VALUES (@nombre, @dui, @nit, @telefono, 'CLIENTE')"
        End If

        Try
            Using cn As New MySqlConnection(conexion.ConexionActual())
                Using cmd As New MySqlCommand(sql, cn)
                    cmd.Parameters.AddWithValue("@nombre", tnombre.Text.Trim.ToUpper)
                    cmd.Parameters.AddWithValue("@dui", tdui.Text.Trim)
                    cmd.Parameters.AddWithValue("@nit", tnit.Text.Trim)
                    cmd.Parameters.AddWithValue("@telefono", ttelefono.Text.Trim)
                    cmd.Parameters.AddWithValue("@id", idcliente)
                    cn.Open()
                    cmd.ExecuteNonQuery()
                    If Not ModoEditar Then idcliente = CInt(cmd.LastInsertedId)
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Error al guardar el cliente" & vbCrLf & ex.Message)
            Exit Sub
        End Try

        nombre = tnombre.Text.Trim.ToUpper
        dui = tdui.Text.Trim
        nit = tnit.Text.Trim
        telefono = ttelefono.Text.Trim

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
