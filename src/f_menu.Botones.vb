Imports DTE_Pro.conexion
Imports DTE_Pro.checkforillegalcrossthreadcalls
Imports Newtonsoft.Json
Imports System.IO
Partial Public Class f_menu
    Inherits System.Windows.Forms.Form

    Private Sub tlinea_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles tlinea.SelectedIndexChanged
        If tlinea.Text <> "TODAS LAS LÍNEAS" Then
            bbuscarlineas.Visible = True
        Else
            bbuscarlineas.Visible = False
        End If
    End Sub

    Private Sub bbuscarlineas_Click(sender As Object, e As System.EventArgs) Handles bbuscarlineas.Click
        ddatos.DataSource = data.consultar("Select * from productos where linea = '" & tlinea.Text.Replace("'", "''") & "'")
        tbuscar.Focus()
    End Sub

    Private Sub bautordelsistema_Click(sender As Object, e As System.EventArgs) Handles bautordelsistema.Click
        f_autordelsistema.Show()
    End Sub

    Private Sub LabelX5_Click(sender As Object, e As System.EventArgs) Handles LabelX5.Click

    End Sub
    Private Sub Button1_Click_2(sender As Object, e As System.EventArgs) Handles bactualizar.Click
        Dim txtFile As String = "C:\dte\actualizarexistencias.txt"

        bactualizar.Enabled = False
        Me.Cursor = Cursors.WaitCursor

        ' Si el DGV solo tiene 1 columna y se llama "Codigo", la conservamos;
        ' si no, la normalizamos como antes.
        Dim keepSingleCodigo As Boolean = (dactualizarproductos.Columns.Count = 1 AndAlso dactualizarproductos.Columns(0).Name = "Codigo")
        If Not keepSingleCodigo Then
            dactualizarproductos.Columns.Clear()
            dactualizarproductos.Columns.Add("Codigo", "Código")
        End If

        ' Usamos HashSet para evitar duplicados en el DGV
        Dim existentes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For i = 0 To dactualizarproductos.Rows.Count - 1
            Dim v = dactualizarproductos.Rows(i).Cells(0).Value
            Dim s = If(v Is Nothing, Nothing, CStr(v))
            If Not String.IsNullOrWhiteSpace(s) Then existentes.Add(s.Trim())
        Next
        Dim ProductosPendientesDeActualizar As New List(Of String)

        If File.Exists(txtFile) Then
            Dim lines = File.ReadAllLines(txtFile)
            For Each line In lines
                Dim cod = If(line, String.Empty).Replace(" ", "").Trim()
                If String.IsNullOrWhiteSpace(cod) Then Continue For

                ' Agregar al DGV si no está
                If Not existentes.Contains(cod) Then
                    dactualizarproductos.Rows.Add(cod)
                    existentes.Add(cod)
                End If

                ' Cache para la API
                If Not ProductosPendientesDeActualizar.Contains(cod) Then
                    ProductosPendientesDeActualizar.Add(cod)
                End If
            Next

            ' Limpiar archivo preservando el nombre
            File.WriteAllText(txtFile, String.Empty)
        End If

        ' Si no hay códigos, avisamos y salimos sin iniciar el Task
        If ProductosPendientesDeActualizar.Count = 0 Then
            Me.Cursor = Cursors.Default
            bactualizar.Enabled = True
            MsgBox("No se encontraron códigos para actualizar.", MsgBoxStyle.Information, "Aviso")
            Return
        End If

        Task.Factory.StartNew(
    Sub()
        Me.Invoke(Sub()
                      ' Recomputes e1..e5 of the queued codes and gives the "Hemos terminado" notice.
                      bactualizarexistencias_LinkClicked(bactualizarexistencias, Nothing)
                      dactualizarproductos.Rows.Clear()
                      gactualizarexistencias.Visible = False
                      Me.Cursor = Cursors.Default
                      bactualizar.Enabled = True
                  End Sub)
    End Sub, TaskCreationOptions.LongRunning)
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub bordenes_Click(sender As Object, e As System.EventArgs) Handles bordenes.Click
        f_ordenes.Show()
    End Sub

    Private Sub bcerrarcesion_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles bcerrarcesion.LinkClicked
        Dim exePath As String = IO.Path.Combine(rutadondeseabrelaaplicacion, Application.ProductName + ".exe")

        Process.Start(exePath)
        Me.Close()
    End Sub

    Private Sub bactualizar_Click(sender As Object, e As System.EventArgs) Handles bactualizar.Click

    End Sub

    Private Sub LabelX4_Click(sender As Object, e As System.EventArgs) Handles LabelX4.Click

    End Sub

    Private Sub CorrelativosToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles CorrelativosToolStripMenuItem.Click
        Try
            ' Pedir contraseña con InputBox
            Dim data As New conexion()
            Dim inputPass As String = InputBox("Ingrese contraseña de administrador:", "Acceso restringido")

            If Trim(inputPass) = "" Then Exit Sub

            ' Validar si es un usuario con contraseña igual y rol admin
            Dim consulta As String = ""
            consulta &= "SELECT * FROM usuarios "
            consulta &= "WHERE contrasena = @contrasena "
            consulta &= "AND rol = 'ADMINISTRADOR'"

            Dim dt = data.consultar(consulta, "@contrasena", inputPass)

            ' Verificar usuario
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                bcorrelativos.Show()
            Else
                MessageBox.Show("Contraseña incorrecta o no tiene permisos de administrador.", "Acceso denegado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MessageBox.Show("Error al validar acceso: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Button1_Click_3(sender As Object, e As System.EventArgs) Handles Button1.Click
        pos_venta.Show()
        pos_venta.MaximizeBox = True
    End Sub

    Public Class MovimientoKardex
        Public Property Cantidad As Single
        Public Property EntradaSucursal As String
        Public Property SalidaSucursal As String
    End Class
    Public Class MovimientoKardexItem
        Public Property Cantidad As Single
        Public Property EntradaSucursal As String
        Public Property SalidaSucursal As String
    End Class
End Class
