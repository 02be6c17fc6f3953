' Shows and edits the one row of general business settings kept in datosgenerales, and also stores
' its logo. On load, the department list comes from `cat-012` and row 0 of datosgenerales is
' copied into the text boxes, using f_menu.dconsulta as the holder for the query result. Choosing
' a department reloads the municipality list from `cat-013`, and the chosen codes are kept in
' hidden text boxes. Saving writes every text field back with escaped concatenated SQL. Clicking
' the logo shrinks and compresses the chosen image, then writes it as a parameterised BLOB.
Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Public Class f_datosgenerales
    ''' <summary>
    ''' Shared helper for every read (consultar) and string-built write (ejecutarcomandoOledb) on
    ''' this form, except the logo update, which opens its own MySqlConnection.
    ''' </summary>
    Private data As New conexion
    ''' <summary>
    ''' Holds the ambiente code read on load, which decides the mode button's text and whether it is
    ''' enabled.
    ''' </summary>
    Public ambiente As String

    Private Sub f_datosgenerales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tdepto.DataSource = data.consultar("Select * from `cat-012`")
        tdepto.DisplayMember = "valores"
        tdepto.ValueMember = "codigo"
        'AQUI CARGA DATOS
        f_menu.dconsulta.DataSource = data.consultar("Select * from datosgenerales")
        ' Only row 0 is read; if datosgenerales were empty, Rows(0) would throw before any field
        ' is filled.
        ambiente = f_menu.dconsulta.Rows(0).Cells("ambiente").Value.ToString
        tnombre.Text = f_menu.dconsulta.Rows(0).Cells("nombre").Value.ToString
        tnombrecomercial.Text = f_menu.dconsulta.Rows(0).Cells("nombrecomercialamostrar").Value.ToString
        tsubtitulo.Text = f_menu.dconsulta.Rows(0).Cells("subtitulo").Value.ToString
        tdui.Text = f_menu.dconsulta.Rows(0).Cells("dui").Value.ToString
        tnit.Text = f_menu.dconsulta.Rows(0).Cells("nit").Value.ToString
        tnrc.Text = f_menu.dconsulta.Rows(0).Cells("nrc").Value.ToString
        ttelefono.Text = f_menu.dconsulta.Rows(0).Cells("telefono").Value.ToString
        tactividad.Text = f_menu.dconsulta.Rows(0).Cells("actividad").Value.ToString
        tcodigoactividad.Text = f_menu.dconsulta.Rows(0).Cells("actividad_codigo").Value.ToString
        ' Setting Text to a listed department selects it, which runs tdepto_SelectedIndexChanged
        ' and reloads tmunicipio, so this must come before the municipio line.
        tdepto.Text = f_menu.dconsulta.Rows(0).Cells("departamento").Value.ToString
        tmunicipio.Text = f_menu.dconsulta.Rows(0).Cells("municipio").Value.ToString
        tcorreo.Text = f_menu.dconsulta.Rows(0).Cells("correo").Value.ToString
        tdireccion.Text = f_menu.dconsulta.Rows(0).Cells("direccion").Value.ToString
        tclaveprivada.Text = f_menu.dconsulta.Rows(0).Cells("clave_privada").Value.ToString
        tclavepublica.Text = f_menu.dconsulta.Rows(0).Cells("clave_publica").Value.ToString
        tclaveapi.Text = f_menu.dconsulta.Rows(0).Cells("clave_api").Value.ToString
        tpiedelticket.Text = f_menu.dconsulta.Rows(0).Cells("pieticket").Value.ToString


        'ESTAS LINEAS CARGAN EL LOGO
        If Not IsDBNull(CType(f_menu.dconsulta.DataSource, DataTable).Rows(0)("logo")) Then
            ' Read from the bound DataTable rather than the grid cell, so the raw byte array from
            ' the logo column is used directly.
            Dim imgBytes As Byte() = CType(f_menu.dconsulta.DataSource, DataTable).Rows(0)("logo")
            Using ms As New MemoryStream(imgBytes)
                Using tmp As Image = Image.FromStream(ms)
                    ' Copying into a new Bitmap detaches the image from the MemoryStream, so both
                    ' Using blocks can dispose safely.
                    tlogo.Image = New Bitmap(tmp)
                End Using
            End Using
        Else
            tlogo.Image = Nothing
        End If

        'ESTE FUNCIONA LO DE CARGAR EL ICONO PARA MODO OPERACION

        Select Case ambiente
            ' Only "01" and "00" are handled; any other code leaves bmodo as designed.
            Case "01"
                bmodo.Text = "Ya estas modo " & ControlChars.Cr & "Produccion"
                bmodo.Enabled = False
            Case "00"
                bmodo.Text = "Pasa a modo " & ControlChars.Cr & "Produccion"
                bmodo.Enabled = True
        End Select


    End Sub

    Private Sub tdepto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tdepto.SelectedIndexChanged
        ' Keeps the department code, which bguardar_Click saves as departamento_codigo.
        tdeptocodigo.Text = tdepto.SelectedValue.ToString
        ' Filters municipalities by the department's display text, not its code, escaped with
        ' MySqlHelper before concatenation.
        tmunicipio.DataSource = data.consultar("Select * from `cat-013` where deptotexto = '" & MySqlHelper.EscapeString(tdepto.Text) & "'")
        tmunicipio.DisplayMember = "valores"
        tmunicipio.ValueMember = "codigo"
    End Sub

    Private Sub tmunicipio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tmunicipio.SelectedIndexChanged
        ' Keeps the municipality code, which is saved as municipio_codigo.
        tmunicipiocodigo.Text = tmunicipio.SelectedValue.ToString

    End Sub

    Private Sub bbuscaractividad_Click(sender As Object, e As EventArgs) Handles bbuscaractividad.Click
        f_actividadeseconomicas.Show()
    End Sub

    Private Sub tcargarimagen_Click(sender As Object, e As EventArgs) Handles tcargarimagen.Click
        ' Crear un objeto OpenFileDialog para permitir al usuario seleccionar un archivo
        Dim openFileDialog As New OpenFileDialog()

        ' Configurar el filtro para mostrar solo archivos de imagen
        openFileDialog.Filter = "Archivos de imagen|*.jpg;*.jpeg;*.png;*.bmp;*.gif"

        ' Configurar el título y otras opciones del cuadro de diálogo
        openFileDialog.Title = "Seleccionar una imagen"

        ' Mostrar el cuadro de diálogo y verificar si el usuario seleccionó un archivo
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Cargar la imagen seleccionada en el PictureBox
            Dim anterior As Image = tlogo.Image
            ' Image.FromFile keeps the file locked while the image lives; copying to a Bitmap and
            ' disposing the original frees the file.
            Using original As Image = Image.FromFile(openFileDialog.FileName)
                tlogo.Image = New Bitmap(original)
            End Using
            ' The old image is disposed only after the new one is shown, so the PictureBox never
            ' holds a disposed image. This logo is only displayed; bguardar_Click writes no logo
            ' column.
            If anterior IsNot Nothing Then anterior.Dispose()
        End If
    End Sub

    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click
        ' Has no WHERE, so every row of datosgenerales is updated. Both nombrecomercial and
        ' nombrecomercialamostrar take tnombrecomercial, and each value is escaped before being
        ' placed inside quotes.
        data.ejecutarcomandoOledb("Update datosgenerales set nombre = '" & MySqlHelper.EscapeString(tnombre.Text) & "', nombrecomercial = '" & MySqlHelper.EscapeString(tnombrecomercial.Text) & "',nombrecomercialamostrar = '" & MySqlHelper.EscapeString(tnombrecomercial.Text) & "', dui = '" & MySqlHelper.EscapeString(tdui.Text) & "', nit = '" & MySqlHelper.EscapeString(tnit.Text) & "', nrc = '" & MySqlHelper.EscapeString(tnrc.Text) & "', telefono = '" & MySqlHelper.EscapeString(ttelefono.Text) & "', actividad = '" & MySqlHelper.EscapeString(tactividad.Text) & "', actividad_codigo = '" & MySqlHelper.EscapeString(tcodigoactividad.Text) & "', departamento = '" & MySqlHelper.EscapeString(tdepto.Text) & "', departamento_codigo = '" & MySqlHelper.EscapeString(tdeptocodigo.Text) & "', municipio = '" & MySqlHelper.EscapeString(tmunicipio.Text) & "', municipio_codigo = '" & MySqlHelper.EscapeString(tmunicipiocodigo.Text) & "', correo = '" & MySqlHelper.EscapeString(tcorreo.Text) & "', direccion = '" & MySqlHelper.EscapeString(tdireccion.Text) & "', clave_privada = '" & MySqlHelper.EscapeString(tclaveprivada.Text) & "', clave_publica = '" & MySqlHelper.EscapeString(tclavepublica.Text) & "', clave_api = '" & MySqlHelper.EscapeString(tclaveapi.Text) & "', subtitulo = '" & MySqlHelper.EscapeString(tsubtitulo.Text) & "', pieticket = '" & MySqlHelper.EscapeString(tpiedelticket.Text) & "'")
        ' Copies the address and phone into the branch whose id is '1'.
        data.ejecutarcomandoOledb("update sucursales set direccion = '" & MySqlHelper.EscapeString(tdireccion.Text) & "', telefono = '" & MySqlHelper.EscapeString(ttelefono.Text) & "' where id = '1'")
        MsgBox("Actualizado Exitosamente", vbInformation)
    End Sub

    Private Sub bmodo_Click(sender As Object, e As EventArgs) Handles bmodo.Click
        f_modo_operacion.Show()
    End Sub

    ' ============================================================
    '  LOGO EN BLOB: optimizador (GDI+)
    ' ============================================================
    Private Function LogoBytesParaBlob(ruta As String) As Byte()
        ' Cargar imagen original
        Dim img As Image
        ' Cloning, then disposing the loaded image, releases the lock on the file while the clone
        ' is kept for resizing.
        Using original = Image.FromFile(ruta)
            img = DirectCast(original.Clone(), Image)
        End Using

        ' Tamaño máximo (ajústalo a tu gusto)
        Dim Max As Integer = 200

        Dim ratioX As Double = CDbl(Max) / img.Width
        Dim ratioY As Double = CDbl(Max) / img.Height
        ' The smaller ratio fits both sides in 200. For 800x400, ratioX 0.25 and ratioY 0.5 give
        ' 0.25, so the result is 200x100. For 100x50 the ratio is 2, capped to 1, so the size
        ' stays 100x50.
        Dim ratio As Double = Math.Min(ratioX, ratioY)

        ' No agrandes más allá del original
        If ratio > 1 Then ratio = 1

        Dim newW As Integer = CInt(img.Width * ratio)
        Dim newH As Integer = CInt(img.Height * ratio)

        ' Crear bitmap redimensionado
        Dim thumb As New Bitmap(newW, newH)
        ' Sets 72 dpi metadata on the thumbnail; the pixel size is not affected.
        thumb.SetResolution(72, 72)

        Using g As Graphics = Graphics.FromImage(thumb)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.SmoothingMode = SmoothingMode.HighQuality
            g.DrawImage(img, 0, 0, newW, newH)
        End Using

        ' Tamaño máximo del BLOB (ej. 60 KB)
        Dim maxBytes As Integer = 60000

        Dim bytes As Byte() = Nothing
        ' First throws if GDI+ reports no JPEG encoder; tlogo_Click's Catch would then show the
        ' error.
        Dim jpegEncoder As ImageCodecInfo =
        ImageCodecInfo.GetImageEncoders().First(Function(c) c.MimeType = "image/jpeg")

        ' Empezar muy arriba, luego ir bajando calidad
        Dim quality As Long = 80

        ' Tries quality 80, 70, 60, 50, 40, 30, at most six encodes. If even 30 is over 60000
        ' bytes, quality drops to 20 and the loop ends, returning the quality-30 bytes whatever
        ' their size.
        Do
            Using ms As New MemoryStream()
                Dim ep As New EncoderParameters(1)
                ep.Param(0) = New EncoderParameter(System.Drawing.Imaging.Encoder.Quality, quality)
                thumb.Save(ms, jpegEncoder, ep)
                bytes = ms.ToArray()
            End Using

            ' Si ya cabe, salimos
            If bytes.Length <= maxBytes Then
                Exit Do
            End If

            ' Reducir calidad y reintentar
            quality -= 10
            If quality < 30 Then
                ' Si ya está muy bajo y aún así no cabe,
                ' devolvemos lo que tengamos
                Exit Do
            End If

        Loop

        ' Both bitmaps are created outside Using blocks, so they are disposed here; an exception
        ' in the loop would skip this.
        thumb.Dispose()
        img.Dispose()

        Return bytes
    End Function

    ' ============================================================
    '  LLAMADA DESDE EL LOGO
    ' ============================================================
    Private Sub tlogo_Click(sender As Object, e As EventArgs) Handles tlogo.Click
        ' Any failure while loading, resizing, encoding or writing to the database goes to the
        ' single Catch below.
        Try
            Dim ofd As New OpenFileDialog()
            ofd.Title = "Seleccionar logo"
            ofd.Filter = "Imágenes|*.jpg;*.jpeg;*.png;*.bmp"
            ofd.Multiselect = False

            ' A cancelled dialog leaves the picture and the database unchanged.
            If ofd.ShowDialog() <> DialogResult.OK Then Exit Sub

            ' 🔹 Generar BLOB optimizado
            Dim blobImagen As Byte() = LogoBytesParaBlob(ofd.FileName)

            ' 🔹 Previsualizamos
            Using ms As New MemoryStream(blobImagen)
                ' The preview is decoded from the compressed bytes, so it shows the image exactly
                ' as stored.
                Using tmp As Image = Image.FromStream(ms)
                    tlogo.Image = New Bitmap(tmp)
                End Using
            End Using

            ' 🔹 Guardar en la tabla datosgenerales
            Using con As New MySqlConnection(conexion.ConexionActual())
                ' Uses its own connection string from conexion.ConexionActual(), separate from the
                ' data helper.
                con.Open()

                ' Has no WHERE, so the logo is set on every row, matching the general update in
                ' bguardar_Click.
                Using cmd As New MySqlCommand("UPDATE datosgenerales SET logo=@logo", con)
                    ' The bytes are sent as a Blob parameter rather than built into the SQL text.
                    cmd.Parameters.Add("@logo", MySqlDbType.Blob).Value = blobImagen
                    cmd.ExecuteNonQuery()
                End Using
            End Using

            ' Shown only after ExecuteNonQuery returns without error.
            MsgBox("Logo actualizado (optimizado para BLOB).", vbInformation, "OK")

        Catch ex As Exception
            ' Shows only the exception message; the preview may already have changed even if the
            ' database write failed.
            MsgBox("Error al actualizar logo: " & ex.Message, vbCritical, "Error")
        End Try
    End Sub

End Class
