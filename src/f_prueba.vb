Public Class f_prueba

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ddatos.CellContentClick

    End Sub

    Private Sub bimportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bimportar.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.Filter = "Archivos CSV (*.csv)|*.csv"
        openFileDialog.Title = "Seleccionar archivo CSV"

        If openFileDialog.ShowDialog() = DialogResult.OK Then
            Dim rutaArchivo As String = openFileDialog.FileName
            Dim tabla As New DataTable()

            Try
                Dim lineas As String() = System.IO.File.ReadAllLines(rutaArchivo)
                If lineas.Length > 0 Then
                    ' Cabeceras
                    Dim delimitador As Char = If(lineas(0).Contains(";"), ";"c, ","c)
                    ' The delimiter chosen from the header line is applied to every data line.
                    Dim cabeceras = lineas(0).Split(delimitador)
                    For Each cabecera In cabeceras
                        ' A repeated header name throws; an empty one gets a generated column
                        ' name.
                        tabla.Columns.Add(cabecera.Trim())
                    Next

                    ' Filas
                    For i As Integer = 1 To lineas.Length - 1
                        Dim valores = lineas(i).Split(delimitador)
                        ' A line with more fields than headers throws and ends the import in the
                        ' catch below; a shorter line leaves the remaining columns empty.
                        tabla.Rows.Add(valores)
                    Next

                    ' Mostrar en DataGridView
                    ddatos.DataSource = tabla

                    MessageBox.Show("Importación completada con éxito.", "Éxito")
                Else
                    MessageBox.Show("El archivo CSV está vacío.", "Advertencia")
                End If
            Catch ex As Exception
                MessageBox.Show("Error al importar: " & ex.Message)
            End Try
        End If
    End Sub

    Private Sub importarBlocDeNotas()
        Dim rutaArchivoTxt As String = "C:\dte\actualizarexistencias.txt"

        ' Limpiar el DataGridView y definir la columna de códigos
        ddatos.DataSource = Nothing
        ' DataSource is released first because clearing the rows of a bound grid throws.
        ddatos.Rows.Clear()
        ddatos.Columns.Clear()
        ddatos.Columns.Add("Codigo", "Código")

        ' Verificar si el archivo existe antes de intentar leerlo
        If System.IO.File.Exists(rutaArchivoTxt) Then
            ' Leer todas las líneas del archivo de texto
            Dim lineas() As String = System.IO.File.ReadAllLines(rutaArchivoTxt)

            ' Limpiar las líneas eliminando los espacios en blanco y agregarlas al DataGridView
            For Each linea As String In lineas
                ' Only plain spaces are removed, inner ones too, so "AB 12" becomes "AB12"; tabs
                ' stay.
                Dim codigoLimpio As String = linea.Replace(" ", "") ' Eliminar espacios
                If Not String.IsNullOrWhiteSpace(codigoLimpio) Then ' Solo agregar si no es una línea vacía
                    ddatos.Rows.Add(codigoLimpio) ' Agregar la línea como una nueva fila
                End If
            Next

            MsgBox("Datos importados correctamente.")
        Else
            MsgBox("El archivo no existe en la ruta especificada.")
        End If
    End Sub

    Private Sub f_prueba_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub bagregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bagregar.Click
        ' Enter also fires this through AcceptButton. Blank text still adds a row, and while the
        ' grid is bound to an imported CSV table the row goes into that table.
        If TypeOf ddatos.DataSource Is DataTable Then
            DirectCast(ddatos.DataSource, DataTable).Rows.Add(tcodigo.Text)
        Else
            ddatos.Rows.Add(tcodigo.Text)
        End If
        tcodigo.Clear()
        tcodigo.Focus()
    End Sub

    Private Sub bimportarbloc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bimportarbloc.Click
        importarBlocDeNotas()

    End Sub
End Class
