' Registers a new product or edits an existing one, and previews an image from the URL typed in
' tlink. tid decides the mode: "0" inserts a new row, any other value is the id of the row to
' update. Both save paths first rewrite the productos_familia rows from the ddatos grid. The
' update path also moves kardex rows from codigo_anterior to the new code, so that field must be
' set before editing. Image loads are delayed by timerImagen, so fast typing does not start a
' download on every keystroke.
Imports System.Net
Imports System.IO
Public Class f_productos_registro
    ''' <summary>
    ''' Connection object used for every query here; inside CargarImagenDesdeURL a local byte array
    ''' named data hides this field.
    ''' </summary>
    Dim data As New conexion
    ''' <summary>
    ''' Product code before editing, assigned from outside this form; the update path uses it to
    ''' find the kardex rows to rename.
    ''' </summary>
    Public codigo_anterior As String

    ''' <summary>
    ''' Used as a one-shot delay: each text change restarts it and the tick stops it before loading.
    ''' </summary>
    Private WithEvents timerImagen As New Timer()
    ''' <summary>
    ''' Last trimmed tlink text, read by the timer tick when the delay expires.
    ''' </summary>
    Private ultimaUrlImagen As String = ""

    ''' <summary>
    ''' Makes text fit inside a single-quoted MySQL-style literal by doubling backslashes, which
    ''' MySQL treats as escapes, and doubling single quotes; for example O'Brien\x becomes
    ''' O''Brien\\x, and Nothing becomes an empty string.
    ''' </summary>
    Private Function textosql(ByVal valor As String) As String
        If valor Is Nothing Then Return ""
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Replaces the family list of the product in tcodigo: it deletes all its productos_familia
    ''' rows, then inserts one row per grid row (cell 0 code, cell 1 quantity, cell 2 description),
    ''' so an empty grid leaves no rows and re-saving never duplicates them.
    ''' </summary>
    Public Sub guardarenfamilia()
        data.ejecutarcomandoOledb("delete from productos_familia where codigo_madre = '" & textosql(tcodigo.Text) & "'")
        For Each row As DataGridViewRow In ddatos.Rows
            Dim codigoproducto As String = row.Cells(0).Value.ToString
            Dim descripcion As String = row.Cells(2).Value.ToString
            Dim cantidad As Double = row.Cells(1).Value
            Dim codigomadre As String = tcodigo.Text

            data.ejecutarcomandoOledb("Insert into productos_familia (codigo, cantidad, descripcion, codigo_madre) values ('" & textosql(codigoproducto) & "', '" & cantidad & "', '" & textosql(descripcion) & "',  '" & textosql(codigomadre) & "')")
        Next
    End Sub

    ''' <summary>
    ''' Downloads the bytes synchronously on the calling thread and shows them as an image; an empty
    ''' URL, an empty response or any exception leaves the picture box empty.
    ''' </summary>
    Private Sub CargarImagenDesdeURL(url As String, pb As PictureBox)
        Try
            If String.IsNullOrWhiteSpace(url) Then
                pb.Image = Nothing
                Exit Sub
            End If

            ' Forzar TLS 1.2
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            Using client As New WebClient()
                client.Headers.Add("User-Agent", "Mozilla/5.0")
                ' This local data shadows the form's connection field for the rest of the block.
                Dim data As Byte() = client.DownloadData(url)

                If data Is Nothing OrElse data.Length = 0 Then
                    pb.Image = Nothing
                    Exit Sub
                End If

                Using ms As New MemoryStream(data)
                    ' Image.FromStream needs its stream open for the image's whole life, so the
                    ' next line draws a separate Bitmap copy that stays valid after both Using
                    ' blocks dispose the stream and decoded image.
                    Using img As Image = Image.FromStream(ms)
                        ' The old image is disposed only after the new one is assigned, so the
                        ' control never points at a disposed image.
                        Dim anterior As Image = pb.Image
                        pb.Image = New Bitmap(img)
                        If anterior IsNot Nothing Then anterior.Dispose()
                    End Using
                End Using
            End Using
        Catch ex As Exception
            pb.Image = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Adds two web-related columns to productos if they are missing; SHOW COLUMNS ... LIKE returns
    ''' no rows when the column is absent. Both checks share one Try, so an error in the first skips
    ''' the second.
    ''' </summary>
    Public Sub VerificarCamposProductos()
        Try
            ' Verificar si existe columna 'visibilidadenweb'
            Dim dtCheck As DataTable = data.consultar("SHOW COLUMNS FROM productos LIKE 'visibilidadenweb'")
            If dtCheck.Rows.Count = 0 Then
                data.ejecutarcomandoOledb("ALTER TABLE productos ADD COLUMN visibilidadenweb VARCHAR(2) DEFAULT 'SI'")
            End If

            ' Verificar si existe columna 'existenciasenwebmayorque'
            dtCheck = data.consultar("SHOW COLUMNS FROM productos LIKE 'existenciasenwebmayorque'")
            If dtCheck.Rows.Count = 0 Then
                data.ejecutarcomandoOledb("ALTER TABLE productos ADD COLUMN existenciasenwebmayorque DECIMAL(12,2) DEFAULT 0")
                ' Runs only when the threshold column was just created, and sets the form to match
                ' its default of 0.
                tmostrarenweb.Checked = True
                texistencia.Text = "0"
            End If

        Catch ex As Exception
            MessageBox.Show("Error al verificar/crear campos: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' "NO APLICA" stays at index 0 as the default, and whatever text is chosen is later stored in
    ''' the comandar column.
    ''' </summary>
    Private Sub f_catalogodeproductos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        timpresoras.Items.Clear()
        timpresoras.Items.Add("NO APLICA")
        For Each impresora As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            timpresoras.Items.Add(impresora)
        Next
        timpresoras.SelectedIndex = 0

        ttipodeventapredeterminada.Text = "AFECTAS"

        tum.DataSource = data.consultar("Select * from `cat-014`")
        tum.DisplayMember = "valores"
        tum.ValueMember = "codigo"
        tum.Text = "Unidad"

        tlinea.DataSource = data.consultar("Select * from productos_linea ORDER BY descripcion")
        tlinea.DisplayMember = "descripcion"
        tum.Text = "Unidad"
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        timerImagen.Interval = 700
        ' If the caller filled tlink before showing the form, its TextChanged already started the
        ' timer; stopping it here leaves the direct load below as the only one.
        timerImagen.Stop()

        If tlink.Text.Trim <> "" Then
            ultimaUrlImagen = tlink.Text.Trim
            CargarImagenDesdeURL(ultimaUrlImagen, PictureBox1)
        End If
    End Sub

    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click
        ' An empty stock box becomes "0" so the CInt calls in both SQL statements get a number.
        If texistencia.TextLength = 0 Then
            texistencia.Text = 0
        End If

        Dim showweb As String
        If tmostrarenweb.Checked Then
            showweb = "SI"
        Else
            showweb = "NO"
        End If

        ' The record is accepted when any one of these fields has text; no single field is
        ' required.
        If tcodigo.TextLength > 0 Or tdescripcion.TextLength > 0 Or tcosto.TextLength > 0 Or tp1.TextLength > 0 Then
            Dim umcodigo As String
            ' Every save writes this fixed unit code; the unit's display text from tum goes to the
            ' um column.
            umcodigo = "00000"

            If tcodigo.TextLength > 0 Or tdescripcion.TextLength > 0 Or tcosto.TextLength > 0 Or tp1.TextLength > 0 Or tp2.TextLength > 0 Or tp3.TextLength > 0 Then
                If tid.Text = "0" Then
                    ' Uses the grid on f_menu to hold the lookup result; any row means the code
                    ' already exists and nothing is written.
                    f_menu.dconsulta.DataSource = data.consultar("Select * from productos where codigo = '" & textosql(tcodigo.Text) & "'")
                    If f_menu.dconsulta.RowCount > 0 Then
                        MsgBox("Lo sentimos, este codigo ya esta registrado", MsgBoxStyle.Critical)
                    Else
                        ' Family rows are written before the product insert.
                        guardarenfamilia()
                        Dim ultimacompra As String
                        ultimacompra = "0"
                        ' tlink text is stored in the proveedor column; the purchase counters and
                        ' saldoi start at '0'. CInt rounds half to even, so stock "2.5" is saved
                        ' as 2 and "3.5" as 4.
                        data.ejecutarcomandoOledb("INSERT INTO `productos` (`codigo`, `descripcion`, `um`, `um_codigo`, `linea`, `proveedor`,`ultimacompra`, `ultimacompra_count`, `costo`, `p1`, `p2`, `p3`, `saldoi`, tipodeventa, comandar, visibilidadenweb, existenciasenwebmayorque) VALUES ('" & textosql(tcodigo.Text) & "', '" & textosql(tdescripcion.Text) & "', '" & textosql(tum.Text) & "', '" & umcodigo & "', '" & textosql(tlinea.Text) & "','" & textosql(tlink.Text) & "', '0', '" & ultimacompra & "', '" & textosql(tcosto.Text) & "', '" & textosql(tp1.Text) & "', '" & textosql(tp2.Text) & "', '" & textosql(tp3.Text) & "', '0', '" & textosql(ttipodeventapredeterminada.Text) & "', '" & textosql(timpresoras.Text) & "', '" & showweb & "', '" & CInt(texistencia.Text) & "')")
                        MsgBox("Registrado exitosamente ", MsgBoxStyle.Information)
                        ' Resetting sets tid back to "0", so the next save inserts again.
                        bnuevo.PerformClick()
                    End If
                Else
                    If MsgBox("Desea actualizar los datos de este producto? ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = vbYes Then
                        guardarenfamilia()
                        ' The row is found by id, so the code itself can change here.
                        data.ejecutarcomandoOledb("Update productos set codigo = '" & textosql(tcodigo.Text) & "', descripcion = '" & textosql(tdescripcion.Text) & "', um = '" & textosql(tum.Text) & "', um_codigo = '" & umcodigo & "' , proveedor = '" & textosql(tlink.Text) & "',linea = '" & textosql(tlinea.Text) & "', costo = '" & textosql(tcosto.Text) & "', p1 = '" & textosql(tp1.Text) & "', p2= '" & textosql(tp2.Text) & "', p3= '" & textosql(tp3.Text) & "', tipodeventa = '" & textosql(ttipodeventapredeterminada.Text) & "', comandar = '" & textosql(timpresoras.Text) & "', visibilidadenweb = '" & showweb & "', existenciasenwebmayorque = '" & CInt(texistencia.Text) & "' where id = '" & textosql(tid.Text) & "'")
                        ' Moves kardex history from the old code to the new one; when the code did
                        ' not change, rows keep the same code.
                        data.ejecutarcomandoOledb("Update kardex set codigo = '" & textosql(tcodigo.Text) & "' where codigo = '" & textosql(codigo_anterior) & "'")
                        MsgBox("Producto Actualizado exitosamente", MsgBoxStyle.Information)
                        ' After an update the form closes, while after an insert it stays open and
                        ' empty.
                        Me.Close()
                    End If
                End If
            Else
                MsgBox("Debes complementar los campos.", MsgBoxStyle.Critical)
            End If
        Else
            MsgBox("Debes complementar los registros.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub bbuscarlinea_Click(sender As Object, e As EventArgs) Handles bbuscarlinea.Click
        f_productos_linea.Show()
    End Sub

    ''' <summary>
    ''' Setting tid to "0" puts the next save into insert mode, and clearing tlink fires its
    ''' TextChanged, which empties the picture.
    ''' </summary>
    Private Sub bnuevo_Click(sender As Object, e As EventArgs) Handles bnuevo.Click
        tcomandar.Clear()
        ddatos.Rows.Clear()
        tmostrarenweb.Checked = False
        texistencia.Clear()
        tlink.Clear()
        tid.Text = "0"
        tcodigo.Clear()
        tdescripcion.Clear()
        tcosto.Clear()
        tp1.Clear()
        tp2.Clear()
        tp3.Clear()
        tum.Text = "Unidad"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        CargarImagenDesdeURL(tlink.Text, PictureBox1)
    End Sub

    ''' <summary>
    ''' Each keystroke restarts the 700 ms countdown, so one download happens 700 ms after the last
    ''' change; an empty box clears the picture at once.
    ''' </summary>
    Private Sub tlink_TextChanged(sender As Object, e As EventArgs) Handles tlink.TextChanged
        timerImagen.Stop()
        ultimaUrlImagen = tlink.Text.Trim()
        If ultimaUrlImagen = "" Then
            PictureBox1.Image = Nothing
        Else
            timerImagen.Start()
        End If
    End Sub

    Private Sub timerImagen_Tick(sender As Object, e As EventArgs) Handles timerImagen.Tick
        ' Stopping first makes the tick fire once; otherwise the same URL would download every 700
        ' ms.
        timerImagen.Stop()
        If ultimaUrlImagen.Trim() <> "" Then
            CargarImagenDesdeURL(ultimaUrlImagen, PictureBox1)
        End If
    End Sub

    Private Sub tlink_KeyDown(sender As Object, e As KeyEventArgs) Handles tlink.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' SuppressKeyPress keeps Enter from reaching the text box and loads right away; a
            ' still-running timer may load the same URL again.
            e.SuppressKeyPress = True
            CargarImagenDesdeURL(tlink.Text.Trim(), PictureBox1)
        End If
    End Sub

    ''' <summary>
    ''' Also loads on leaving the box, so with the timer and Enter one URL may be downloaded more
    ''' than once.
    ''' </summary>
    Private Sub tlink_LostFocus(sender As Object, e As EventArgs) Handles tlink.LostFocus
        CargarImagenDesdeURL(tlink.Text.Trim(), PictureBox1)
    End Sub

    Private Sub tdescripcion_KeyDown(sender As Object, e As KeyEventArgs) Handles tdescripcion.KeyDown
        ' Down and Up act as Tab and Shift+Tab to move between fields; e.Handled keeps the arrow
        ' from reaching the text box. The same handler pattern repeats for the other fields below.
        If e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub tdescripcion_TextChanged(sender As Object, e As EventArgs) Handles tdescripcion.TextChanged

    End Sub

    Private Sub tcosto_KeyDown(sender As Object, e As KeyEventArgs) Handles tcosto.KeyDown
        If e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub tcosto_TextChanged(sender As Object, e As EventArgs) Handles tcosto.TextChanged

    End Sub

    Private Sub tlinea_KeyDown(sender As Object, e As KeyEventArgs) Handles tlinea.KeyDown

    End Sub

    Private Sub tlinea_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tlinea.SelectedIndexChanged

    End Sub

    Private Sub tp1_KeyDown(sender As Object, e As KeyEventArgs) Handles tp1.KeyDown
        If e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub tp1_TextChanged(sender As Object, e As EventArgs) Handles tp1.TextChanged

    End Sub

    Private Sub tp2_KeyDown(sender As Object, e As KeyEventArgs) Handles tp2.KeyDown
        If e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub tp2_TextChanged(sender As Object, e As EventArgs) Handles tp2.TextChanged

    End Sub

    ''' <summary>
    ''' Shared by tp3 and texistencia, so both boxes get arrow-key navigation.
    ''' </summary>
    Private Sub tp3_KeyDown(sender As Object, e As KeyEventArgs) Handles tp3.KeyDown, texistencia.KeyDown
        If e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub tp3_TextChanged(sender As Object, e As EventArgs) Handles tp3.TextChanged, texistencia.TextChanged

    End Sub

    Private Sub tcodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles tcodigo.KeyDown
        If e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub tcodigo_TextChanged(sender As Object, e As EventArgs) Handles tcodigo.TextChanged

    End Sub

    Private Sub bborrarlink_Click(sender As Object, e As EventArgs) Handles bborrarlink.Click
        ' Clearing fires tlink_TextChanged, which empties the picture box.
        tlink.Clear()
    End Sub

    Private Sub bagregar_atributoinventario_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles bagregar_atributoinventario.LinkClicked
        ' Turns off TopMost so the reopened form can appear above this one.
        Me.TopMost = False
        f_productos.Close()
        f_productos.Show()
        ' Assigned after Show, so f_productos runs its Load before this value is set.
        f_productos.llamadodesde = "productos"
    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Column 3 holds the delete control; only the grid row is removed, and the database
        ' changes on the next save through guardarenfamilia.
        If e.ColumnIndex = 3 Then
            If MsgBox("Desea eliminar este producto? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then
                ddatos.Rows.Remove(ddatos.CurrentRow)
            Else
                ddatos.ClearSelection()
            End If
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
End Class
