' Loads the company logo into the logo picture box, marks repeated product codes in the ddatos
' grid, summarises the pending quotation into a label, and asks the database to recalculate the
' current client's balance. Each routine reads or writes through the shared data helper and
' updates form controls directly. The routines do not call one another, so each one relies on its
' controls, and on idcliente where it is used, already being set.
Imports MySql.Data.MySqlClient
Imports DTE_Pro.New_funciones
Imports MessagingToolkit.QRCode.Codec
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Imports DevComponents.DotNetBar
Partial Public Class f_menu
    Inherits System.Windows.Forms.Form

#Region "posventa"
    Private Sub CargarImagenDesdeProductos()
        ' Only the first row of datosgenerales is read, and its logo column must hold raw image
        ' bytes; any other value counts as no image.
        Dim dt As DataTable = data.consultar("select * from datosgenerales")

        If dt.Rows.Count > 0 Then
            ' Obtiene el array de bytes de la imagen
            Dim imagenBytes As Byte() = TryCast(dt.Rows(0)("logo"), Byte())

            If imagenBytes IsNot Nothing AndAlso imagenBytes.Length > 0 Then
                ' Convierte el array de bytes en una imagen

                Using mstream As New System.IO.MemoryStream(imagenBytes)
                    Using imgOrigen As Image = Image.FromStream(mstream)
                        ' The image is copied into a new Bitmap so the stream and the source image
                        ' can be disposed, because an image loaded with FromStream needs its
                        ' stream to stay open.
                        plogo.Image = New Bitmap(imgOrigen)
                    End Using
                End Using
            Else
                MessageBox.Show("No se encontró una imagen en el registro.", "Sin Imagen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show("No se encontraron registros con los criterios especificados.", "Sin Resultados", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Public Sub revisarcodigosrepetidos()
        Dim codigosFrecuencia As New Dictionary(Of String, Integer)
        Dim hayRepetidos As Boolean = False
        ' Paso 1: Recorrer el DataGridView para encontrar códigos repetidos
        For Each fila As DataGridViewRow In ddatos.Rows
            If Not fila.IsNewRow Then
                ' Codes from the second column are compared as exact strings, so values that
                ' differ only in case or spacing count as different codes.
                Dim codigoActual As String = fila.Cells(1).Value.ToString()

                ' Verificar si el código ya está en el diccionario
                If codigosFrecuencia.ContainsKey(codigoActual) Then
                    codigosFrecuencia(codigoActual) += 1 ' Incrementar contador
                    ' The first pass colours only the later copies of a code. For codes A, B, A it
                    ' colours only the third row, and the second pass then colours the first row
                    ' too.
                    fila.DefaultCellStyle.BackColor = Color.Yellow ' Resaltar fila
                    hayRepetidos = True
                Else
                    codigosFrecuencia.Add(codigoActual, 1) ' Agregar al diccionario
                End If
            End If
        Next

        ' Paso 2: Resaltar filas con códigos repetidos
        If hayRepetidos Then
            For Each fila As DataGridViewRow In ddatos.Rows
                If Not fila.IsNewRow Then
                    Dim codigoActual As String = fila.Cells(1).Value.ToString()
                    If codigosFrecuencia(codigoActual) > 1 Then
                        fila.DefaultCellStyle.BackColor = Color.Yellow ' Resaltar fila
                    End If
                End If
            Next

            MessageBox.Show("Existen códigos repetidos en los resultados.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub


    Public Sub actualizarlabelcotizacion()


        ' The grid is rebound first because the totals below are summed from its rows.
        dconsulta.DataSource = data.consultar("Select * from cotizaciones_detalle where idoperacion = '0'")

        Dim item As Single = 0
        Dim total As Single = 0

        Dim monto As Single = 0
        For Each row As DataGridViewRow In dconsulta.Rows
            item += row.Cells("cantidad").Value
            monto += row.Cells("monto").Value
        Next
        ' The sum goes through its two-decimal formatted string, so total holds the amount rounded
        ' to two decimals.
        total = monto.ToString("n2")

        ' The quotation group is shown only when the total is positive; the label text is
        ' refreshed in both cases.
        If total > 0 Then
            gcotizacion.Visible = True
            lcotizacion.Text = "COTIZACION" & vbNewLine & "ITEM : " & item & vbNewLine & "TOTAL : " & total
        Else
            gcotizacion.Visible = False
            lcotizacion.Text = "ITEM : " & item & vbNewLine & "TOTAL : " & total

        End If


    End Sub
    Public Sub actualizarcuentas()
        ' A client id of 0 skips the call; otherwise the stored procedure recalculates that
        ' client's balance.
        If idcliente <> 0 Then
            data.ejecutarcomandoOledb("CALL sp_recalcular_saldo_cliente('" & idcliente & "');")

        End If
    End Sub

#End Region

End Class
