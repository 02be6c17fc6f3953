Imports MessagingToolkit.QRCode.Codec
Imports System.Net.WebClient
Imports System.Net
Imports System.IO
Imports Newtonsoft.Json
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

Partial Public Class f_menu
    Inherits System.Windows.Forms.Form

    '------------------------------
    '-----------------------------------
    '------------------------------------------------------------
    '---------------------------------------------------------


    Private Sub CargarPendientesExistenciasSoloAviso()
        Try
            Dim rutaArchivo As String = "C:\dte\actualizarexistencias.txt" ' Ruta exacta al archivo
            dactualizarproductos.Rows.Clear() ' Limpiar DataGridView
            dactualizarproductos.Columns.Clear() ' Limpiar columnas (por si acaso)
            dactualizarproductos.Columns.Add("Codigo", "Código") ' Solo una columna: Codigo
            gactualizarexistencias.Visible = False ' Ocultar groupBox (o mostrar alerta)
            gactualizarexistencias.BringToFront() ' Lies over the product grid: in front of it whenever it is shown

            If Not File.Exists(rutaArchivo) Then Exit Sub ' No hay archivo, salir

            ' Leer códigos únicos
            Dim codigosUnicos As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For Each linea In File.ReadAllLines(rutaArchivo)
                Dim codigo As String = If(linea, String.Empty).Replace(" ", "").Trim()
                If codigo <> "" AndAlso Not codigosUnicos.Contains(codigo) Then
                    dactualizarproductos.Rows.Add(codigo)
                    codigosUnicos.Add(codigo)
                End If
            Next

            ' Mostrar groupBox solo si hay filas
            If dactualizarproductos.Rows.Count > 0 Then
                gactualizarexistencias.Visible = True
            End If
        Catch ex As Exception
            ' Silencioso
        End Try
    End Sub


    Private Sub CargarLineasProductosOptimizado()
        Try
            ' 1. Consultar las líneas ordenadas alfabéticamente
            Dim dtLineas As DataTable = data.consultar("SELECT * FROM productos_linea ORDER BY descripcion")
            ' 2. Si es Nothing, crear tabla básica
            If dtLineas Is Nothing Then dtLineas = New DataTable()
            ' 3. Asegurarse que siempre exista la columna "descripcion"
            If Not dtLineas.Columns.Contains("descripcion") Then dtLineas.Columns.Add("descripcion")
            ' 4. Insertar fila "TODAS LAS LÍNEAS" al inicio
            Dim filaTodas As DataRow = dtLineas.NewRow()
            filaTodas("descripcion") = "TODAS LAS LÍNEAS"
            dtLineas.Rows.InsertAt(filaTodas, 0)
            ' 5. Asignar DataSource y DisplayMember
            tlinea.DataSource = dtLineas
            tlinea.DisplayMember = "descripcion"
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CargarConfiguracionesOptimizado()
        Try
            ' 1. Consulta completa, id para saber su numero
            Dim dt As DataTable = data.consultar("SELECT id, descripcion, valor FROM configuraciones ORDER BY id")
            '--valores por defecto
            conf_1 = "no"
            tipodecotizacion = "si"
            ticketrapido = "si"
            actualizarexistenciasautomatico = "si"
            imprimircodigoendte = "no"
            costopromedio = "si"
            modorestaurante = "si"
            atributo_producto = "no"
            pos58 = "no"
            valor_propina = 0.0F
            preguntarsiquieroimprimirtkdte = "si"
            If dt Is Nothing Then Exit Sub

            ' 2. Recorre por ID, asigna por número fijo
            For Each row As DataRow In dt.Rows
                Dim configId As Integer = 0
                Dim valor As String = ""
                Integer.TryParse(row("id").ToString(), configId)
                If Not IsDBNull(row("valor")) Then valor = row("valor").ToString()

                Select Case configId
                    Case 1
                        conf_1 = valor
                    Case 2
                        tipodecotizacion = valor
                    Case 3
                        ticketrapido = valor
                    Case 4
                        actualizarexistenciasautomatico = valor
                    Case 5
                        imprimircodigoendte = valor
                    Case 6
                        costopromedio = valor
                    Case 7
                        modorestaurante = valor
                    Case 8
                        atributo_producto = valor
                    Case 9
                        pos58 = valor
                    Case 10
                        Dim val As Single = 0.0F
                        Single.TryParse(valor, val) ' safer
                        valor_propina = val
                    Case 11
                        preguntarsiquieroimprimirtkdte = valor
                End Select
            Next
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CargarCorreoOptimizado()
        Try
            ' 1. Consultar solo la primera fila (siempre apunta a la configuración activa)
            Dim dt As DataTable = data.consultar("SELECT * FROM correo LIMIT 1")
            ' 2. Si hay datos, cargar en variables
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                servidor = dt.Rows(0).Item(1).ToString
                puerto = dt.Rows(0).Item(2).ToString
                correo = dt.Rows(0).Item(3).ToString
                contrasena = dt.Rows(0).Item(4).ToString
                asunto = dt.Rows(0).Item(5).ToString
                cuerpo = dt.Rows(0).Item(6).ToString
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub f_menu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' --- 1. CARGAS SENCILLAS PRIMERO ---
            valor_propina = 0.0F
            restablecertipodte = "Factura" ' Esto previo al inicio
            verificar_y_crear_tabla_productos_familia()
            verificar_y_crear_objetos_saldo()
            datosgenerales()
            ConfigurarColumnasSucursalesOptimizado()
            CargarPendientesExistenciasSoloAviso()
            CargarLineasProductosOptimizado()
            actualizarlabelcotizacion()
            CargarConfiguracionesOptimizado()
            If modorestaurante = "no" Then bordenes.Visible = False Else bordenes.Visible = True
            CargarCorreoOptimizado()
            CargarImagenDesdeProductos()
            ' --- 2. AL FINAL (mostrar el login) ---
            Me.Enabled = False
            f_login.Show()
            f_login.TopMost = True
        Catch ex As Exception
            MsgBox("Error al iniciar el sistema." & vbCrLf & vbCrLf & ex.Message, vbCritical, "Inicio")
        End Try
    End Sub

    Private Sub ConsultaDeProductosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConsultaDeProductosToolStripMenuItem.Click
        f_productos.Show()
    End Sub

    Private Sub TrasladosDeProductosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TrasladosDeProductosToolStripMenuItem.Click
        f_trasladosyajustes.Show()
    End Sub

    Private Sub breportes_Click(sender As Object, e As EventArgs) Handles breportes.Click
        f_reportes.Show()
    End Sub

    Private Sub CuentasXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles bcuentas.Click
        f_cuentasporcobraryporpagar.Show()
    End Sub

    Private Sub AbonosToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub AdvTree1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub bbuscar_Click(sender As Object, e As EventArgs) Handles bbuscar.Click ' buscar producto>>>
        Dim texto As String = tbuscar.Text.Replace("\", "\\").Replace("'", "''")
        Dim lineaSql As String = tlinea.Text.Replace("\", "\\").Replace("'", "''")
        If tlinea.Text = "TODAS LAS LÍNEAS" Then
            ddatos.DataSource = data.consultar("Select * from productos where descripcion like '%" & texto & "%' or codigo = '" & texto & "'")
        Else
            ddatos.DataSource = data.consultar("Select * from productos where descripcion like '%" & texto & "%' and linea = '" & lineaSql & "' or codigo = '" & texto & "' and linea = '" & lineaSql & "'")
        End If
        revisarcodigosrepetidos()
        tbuscar.Focus()
        tbuscar.SelectAll()
    End Sub

    Private Sub bversaldosnegativos_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles bversaldosnegativos.LinkClicked 'consulta
        ddatos.DataSource = data.consultar("Select * from productos where e1 < 0 or e2 < 0")
        tbuscar.Focus()
        tbuscar.SelectAll()
    End Sub


    Private Sub bactualizarexistencias_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles bactualizarexistencias.LinkClicked
        ' 1. Cargar todos los movimientos de kardex
        Dim dtK As DataTable = data.consultar("SELECT codigo, cantidad, desde, para FROM kardex")

        ' 2. Calcular existencias por sucursal y código
        Dim existencias As New Dictionary(Of String, List(Of MovimientoKardex))
        For Each rowK As DataRow In dtK.Rows
            Dim codigo As String = rowK("codigo").ToString()
            Dim cantidad As Single = CType(rowK("cantidad"), Single)
            Dim desdeS As String = rowK("para").ToString()
            Dim paraS As String = rowK("desde").ToString()

            Dim mov As New MovimientoKardex With {.Cantidad = cantidad, .EntradaSucursal = desdeS, .SalidaSucursal = paraS}
            If Not existencias.ContainsKey(codigo) Then existencias.Add(codigo, New List(Of MovimientoKardex))
            existencias(codigo).Add(mov)
        Next

        ' 3. Actualizar tabla productos
        For Each fila As DataGridViewRow In dactualizarproductos.Rows
            If fila.IsNewRow Then Continue For
            Dim codigo As String = fila.Cells(0).Value.ToString()
            Dim sumaS1 As Single = 0
            Dim sumaS2 As Single = 0
            Dim sumaS3 As Single = 0
            Dim sumaS4 As Single = 0
            Dim sumaS5 As Single = 0
            Dim restaS1 As Single = 0
            Dim restaS2 As Single = 0
            Dim restaS3 As Single = 0
            Dim restaS4 As Single = 0
            Dim restaS5 As Single = 0
            If existencias.ContainsKey(codigo) Then
                For Each mov As MovimientoKardex In existencias(codigo)
                    ' Entradas
                    Select Case mov.EntradaSucursal
                        Case "SUC1" : sumaS1 += mov.Cantidad
                        Case "SUC2" : sumaS2 += mov.Cantidad
                        Case "SUC3" : sumaS3 += mov.Cantidad
                        Case "SUC4" : sumaS4 += mov.Cantidad
                        Case "SUC5" : sumaS5 += mov.Cantidad
                    End Select
                    ' Salidas
                    Select Case mov.SalidaSucursal
                        Case "SUC1" : restaS1 += mov.Cantidad
                        Case "SUC2" : restaS2 += mov.Cantidad
                        Case "SUC3" : restaS3 += mov.Cantidad
                        Case "SUC4" : restaS4 += mov.Cantidad
                        Case "SUC5" : restaS5 += mov.Cantidad
                    End Select
                Next
            End If
            Dim existe1 As Single = sumaS1 - restaS1
            Dim existe2 As Single = sumaS2 - restaS2
            Dim existe3 As Single = sumaS3 - restaS3
            Dim existe4 As Single = sumaS4 - restaS4
            Dim existe5 As Single = sumaS5 - restaS5

            data.ejecutarcomandoOledb("UPDATE productos SET e1 = '" & existe1 & "', e2 = '" & existe2 & "', e3 = '" & existe3 & "', e4 = '" & existe4 & "', e5 = '" & existe5 & "' WHERE codigo = '" & codigo.Replace("'", "''") & "'")
        Next
        MsgBox("Hemos terminado" & vbCrLf & vbCrLf & "gracias por actualizar sus existencias.", MsgBoxStyle.Information, "Aviso")
    End Sub

    Private Sub CargarImagenDesdeURL(url As String, pb As PictureBox)
        Try
            ' Crear una solicitud para obtener la imagen desde la URL
            Dim request As WebRequest = WebRequest.Create(url)
            ' Obtener la respuesta (imagen)
            Using response As WebResponse = request.GetResponse()
                ' Leer la imagen desde el stream de la respuesta
                Using stream As Stream = response.GetResponseStream()
                    ' Cargar la imagen en el PictureBox
                    Using img As Image = Image.FromStream(stream)
                        pb.Image = New Bitmap(img)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' En caso de error, limpiar la imagen
            pb.Image = Nothing
        End Try
    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick

        If e.ColumnIndex = 10 Then
            Try
                ' Verificar que haya una fila seleccionada
                If e.RowIndex >= 0 Then
                    ' Obtener los valores
                    Dim codigo As String = "CODIGO : " & ddatos.Rows(e.RowIndex).Cells(1).Value.ToString()
                    Dim descripcion As String = "DESCRIPCION : " & ddatos.Rows(e.RowIndex).Cells(2).Value.ToString()
                    Dim precio As Single = ddatos.Rows(e.RowIndex).Cells(10).Value.ToString()
                    Dim precioStr As String = "PRECIO : $" & precio.ToString("N2")
                    ' Concatenar con saltos de línea (vbCrLf)
                    System.Windows.Forms.Clipboard.SetText(codigo & vbCrLf & descripcion & vbCrLf & precioStr)
                    ' Mostrar confirmación
                    MessageBox.Show("Datos copiados al portapapeles:" & vbCrLf & codigo & vbCrLf & descripcion & vbCrLf & precioStr, "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Catch ex As Exception
                MessageBox.Show("Error al copiar los datos: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        If e.ColumnIndex = 11 Then
            Try
                ' Verificar que haya una fila seleccionada
                If e.RowIndex >= 0 Then
                    ' Obtener los valores
                    Dim codigo As String = "CODIGO : " & ddatos.Rows(e.RowIndex).Cells(1).Value.ToString()
                    Dim descripcion As String = "DESCRIPCION : " & ddatos.Rows(e.RowIndex).Cells(2).Value.ToString()
                    Dim precio As Single = ddatos.Rows(e.RowIndex).Cells(11).Value.ToString()
                    Dim precioStr As String = "PRECIO : $" & precio.ToString("N2")
                    ' Concatenar con saltos de línea (vbCrLf)
                    System.Windows.Forms.Clipboard.SetText(codigo & vbCrLf & descripcion & vbCrLf & precioStr)
                    ' Mostrar confirmación
                    MessageBox.Show("Datos copiados al portapapeles:" & vbCrLf & codigo & vbCrLf & descripcion & vbCrLf & precioStr, "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Catch ex As Exception
                MessageBox.Show("Error al copiar los datos: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        If e.ColumnIndex = 12 Then
            Try
                ' Verificar que haya una fila seleccionada
                If e.RowIndex >= 0 Then
                    ' Obtener los valores
                    Dim codigo As String = "CODIGO : " & ddatos.Rows(e.RowIndex).Cells(1).Value.ToString()
                    Dim descripcion As String = "DESCRIPCION : " & ddatos.Rows(e.RowIndex).Cells(2).Value.ToString()
                    Dim precio As Single = ddatos.Rows(e.RowIndex).Cells(12).Value.ToString()
                    Dim precioStr As String = "PRECIO : $" & precio.ToString("N2")
                    ' Concatenar con saltos de línea (vbCrLf)
                    System.Windows.Forms.Clipboard.SetText(codigo & vbCrLf & descripcion & vbCrLf & precioStr)
                    ' Mostrar confirmación
                    MessageBox.Show("Datos copiados al portapapeles:" & vbCrLf & codigo & vbCrLf & descripcion & vbCrLf & precioStr, "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Catch ex As Exception
                MessageBox.Show("Error al copiar los datos: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        If e.ColumnIndex = 24 Then
            f_ventaskardex.Close()
            f_ventaskardex.Show()
            f_ventaskardex.ddatos.Columns(7).Visible = False
            f_ventaskardex.ddatos.Columns(13).Visible = True
            f_ventaskardex.ddatos.Columns(14).Visible = True
            f_ventaskardex.ttitulo.Text = "Kardex de Producto"
            f_ventaskardex.tcodigo.Text = ddatos.CurrentRow.Cells(1).Value.ToString
            f_ventaskardex.tdescripcion.Text = ddatos.CurrentRow.Cells(2).Value.ToString
            f_ventaskardex.bbuscarxcodigo.PerformClick()
            f_ventaskardex.sumar()
            f_ventaskardex.gparametros.Enabled = False
        End If

        If e.ColumnIndex = 25 Then
            Dim url As String = ddatos.CurrentRow.Cells(6).Value
            CargarImagenDesdeURL(url, timagenproducto)
            tdescripciondelproducto.Clear()
            tdescripciondelproducto.SelectionColor = Color.Green
            tdescripciondelproducto.AppendText("DESCRIPCION :" & Environment.NewLine)
            tdescripciondelproducto.SelectionFont = New Font(tdescripciondelproducto.Font, FontStyle.Regular)
            tdescripciondelproducto.SelectionColor = Color.Black
            tdescripciondelproducto.AppendText(ddatos.CurrentRow.Cells(2).Value.ToString())
            tdescripciondelproducto.AppendText(Environment.NewLine & Environment.NewLine & ddatos.CurrentRow.Cells(5).Value.ToString())
        End If
        '--------------------------precio normal
        If e.ColumnIndex = 26 Then
            '--------------------------buscar precio normal
            Dim preciotitulo As String = "Precio 1"
            Dim precioventa As Single
            Dim costo As Single
            Dim preciovar As String
            f_itempersonalizado.Show()
            costo = ddatos.CurrentRow.Cells(9).Value
            preciovar = preciotitulo
            Select Case preciovar
                Case "Precio 1"
                    precioventa = ddatos.CurrentRow.Cells(10).Value
                Case "Precio 2"
                    precioventa = ddatos.CurrentRow.Cells(11).Value
                Case "Precio 3"
                    precioventa = ddatos.CurrentRow.Cells(12).Value
            End Select
            '--------------------------buscar precio normal
            f_productos.llamadodesde = "index"
            f_itempersonalizado.Show()
            f_itempersonalizado.tcodigo.Text = ddatos.CurrentRow.Cells(1).Value
            f_itempersonalizado.tdescripcion.Text = ddatos.CurrentRow.Cells(2).Value
            f_itempersonalizado.tpreciounitario.Text = precioventa
            f_itempersonalizado.costo = costo
            f_itempersonalizado.tcantidad.Focus()
        End If

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        CargarImagenDesdeProductos()
    End Sub

    Private Sub UsuariosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UsuariosToolStripMenuItem.Click
        f_controldeusuarios.Show()
    End Sub

    Private Sub CorreoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CorreoToolStripMenuItem.Click
        f_correo.Show()
    End Sub

    Private Sub DatosGeneralesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DatosGeneralesToolStripMenuItem.Click
        f_datosgenerales.Show()
    End Sub

    Private Sub FacturacionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacturacionToolStripMenuItem.Click
        f_configuracion_facturacion.Show()
    End Sub
    ' Se utiliza para agregar color a la descripcion del producto.
    Private Sub ddatos_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellEnter
        If tmostrar.Checked = True Then
            Dim url As String = ddatos.CurrentRow.Cells(6).Value
            CargarImagenDesdeURL(url, timagenproducto)
            tdescripciondelproducto.Clear()
            tdescripciondelproducto.SelectionColor = Color.Green
            tdescripciondelproducto.AppendText("DESCRIPCION :" & Environment.NewLine)
            tdescripciondelproducto.SelectionFont = New Font(tdescripciondelproducto.Font, FontStyle.Regular)
            tdescripciondelproducto.SelectionColor = Color.Black
            tdescripciondelproducto.AppendText(ddatos.CurrentRow.Cells(2).Value.ToString())
            tdescripciondelproducto.AppendText(Environment.NewLine & Environment.NewLine & ddatos.CurrentRow.Cells(5).Value.ToString())
        End If
    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub CotizacionesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CotizacionesToolStripMenuItem.Click
        f_cotizaciones.Show()
    End Sub

    Private Sub timagenproducto_Click(sender As Object, e As EventArgs) Handles timagenproducto.Click
        Try
            ' Verificar si hay una fila seleccionada
            If ddatos.CurrentRow IsNot Nothing Then
                Dim descripcion As String = ddatos.CurrentRow.Cells(2).Value.ToString()

                ' Copiar al portapapeles (imagen y descripción juntas)
                Dim datosPortapapeles As New DataObject()
                If timagenproducto.Image IsNot Nothing Then
                    datosPortapapeles.SetImage(timagenproducto.Image) ' Copiar la imagen.
                End If
                datosPortapapeles.SetText(descripcion) ' Copiar la descripción.
                Clipboard.SetDataObject(datosPortapapeles, True)

                MessageBox.Show("Imagen y descripción copiadas al portapapeles.", "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("No hay un producto seleccionado.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            MessageBox.Show("Error al copiar los datos: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tmostrar_CheckedChanged(sender As Object, e As EventArgs) Handles tmostrar.CheckedChanged
        If tmostrar.Checked = True Then
            ddatos.Columns(20).Visible = False
        Else
            ddatos.Columns(20).Visible = True
        End If
    End Sub

    Private Sub bvercotizacion_Click(sender As Object, e As EventArgs) Handles bvercotizacion.Click
        f_cotizaciones.Close()
        f_cotizaciones.Show()
    End Sub

End Class
