' Totals the grid rows by status into a summary label, turns the text in contenidoqr into a QR
' image, and prints a ticket. The QR image is saved as a PNG file, read back as bytes and written
' into the datosgenerales table as a hex literal. The ticket goes to one of two print documents,
' chosen by a setting in f_menu.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Text
Imports MessagingToolkit.QRCode.Codec
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Partial Public Class f_administradordte
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the status in cell 50: PROCESADO rows add cell 27 to total and cells 21–23 to the
    ''' afectas, exentas and no-sujetas sums, ANULADO rows add only cell 27 to totalanulado, and
    ''' other statuses are skipped. Both fields are reset first, so repeated calls do not pile up.
    ''' </summary>
    Sub sumar()
        total = 0
        totalanulado = 0
        Dim afectas, exentas, no_sujetas As Single
        Dim status As String
        For Each row As DataGridViewRow In ddatos.Rows
            status = row.Cells(50).Value.ToString
            Select Case status
                Case "PROCESADO"
                    total = total + CSng(row.Cells(27).Value) 'totalpagar
                    afectas = afectas + CSng(row.Cells(21).Value)
                    exentas = exentas + CSng(row.Cells(22).Value)
                    no_sujetas = no_sujetas + CSng(row.Cells(23).Value)
                Case "ANULADO"
                    totalanulado = totalanulado + CSng(row.Cells(27).Value)
            End Select
        Next
        ' N2 formats with two decimals in the current culture, so processed totals of 10 and 5.5
        ' show as "$ 15.50".
        ttotal.Text = "$ " + total.ToString("N2") + ", en " + ttipodedocumento.Text + " ; Anuladas : $ " + totalanulado.ToString("N2") + " ; Afectas: $ " + afectas.ToString("N2") + " ; Exentas: $ " + exentas.ToString("N2") + " ; No Sujetas: $ " + no_sujetas.ToString("N2")
    End Sub
    Sub dte_qr()
        Dim codgeneracion As String = CStr(ddatos.CurrentRow.Cells(9).Value)
        Dim fechaoriginal As String = ddatos.CurrentRow.Cells(1).Value.ToString
        ' The cell holds the date as the program writes it, the current culture's short date.
        Dim fechaConvertida As Date = CDate(fechaoriginal)
        Dim fechanueva As String = fechaConvertida.ToString("yyyy-MM-dd")

        Dim encoder = New QRCodeEncoder()
        encoder.QRCodeEncodeMode = QRCodeEncoder.ENCODE_MODE.BYTE
        ' The scale sets how many pixels each QR module takes.
        encoder.QRCodeScale = 4
        Dim _image = encoder.Encode(contenidoqr)


        ' The same file name is overwritten on every call.
        Dim folderPath As String = "C:\dte"
        If Not Directory.Exists(folderPath) Then Directory.CreateDirectory(folderPath)

        Dim cu_qr As String = "codigo_qr.png"
        Dim ruta As String = folderPath & "\" & cu_qr

        _image.Save(ruta, ImageFormat.Png)
        _image.Dispose()

        Dim sqlQuery As String

        ' Reads back the file just saved.
        Dim arr() As Byte = File.ReadAllBytes(ruta)
        ' BitConverter gives "0A-FF" for the bytes {10, 255}, and dropping the dashes leaves
        ' "0AFF", which follows 0x as an SQL hex value.
        Dim strQR As String = BitConverter.ToString(arr).Replace("-", "")
        sqlQuery = "UPDATE datosgenerales SET qrimagen = 0x" & strQR

        data.ejecutarcomandoOledb(sqlQuery)

    End Sub

    Public Sub ImprimirTicket()
        ' Only the exact value "no" picks pd, and any other value picks pd58.
        If f_menu.pos58 = "no" Then
            pd.DocumentName = "TicketSimple"
            pd.Print()
        Else
            pd58.DocumentName = "TicketSimple"
            pd58.Print()
        End If
    End Sub


End Class
