' Stand-in for Microsoft Report Viewer (Microsoft.ReportViewer.WinForms): the PDF writer behind
' LocalReport.Render("PDF"). Lines of text in Courier on Letter pages, as many pages as needed.
Namespace Microsoft.Reporting.WinForms

    Friend Module Pdf

        Private Const LineasPorPagina As Integer = 70
        Private Const CaracteresPorLinea As Integer = 110

        Friend Function Escribir(lineas As List(Of String)) As Byte()
            ' Long lines are wrapped so nothing runs off the page.
            Dim cortas As New List(Of String)
            For Each l As String In lineas
                Dim resto As String = If(l, "")
                Do
                    cortas.Add(If(resto.Length > CaracteresPorLinea, resto.Substring(0, CaracteresPorLinea), resto))
                    resto = If(resto.Length > CaracteresPorLinea, "  " & resto.Substring(CaracteresPorLinea), "")
                Loop While resto <> ""
            Next
            Dim paginas As Integer = Math.Max(1, CInt(Math.Ceiling(cortas.Count / LineasPorPagina)))

            ' Objects: 1 catalog, 2 page tree, 3 font, then page and content for each page.
            Dim objetos As New List(Of Byte())
            objetos.Add(Ascii("<< /Type /Catalog /Pages 2 0 R >>"))
            Dim hijos As New Text.StringBuilder
            For p As Integer = 0 To paginas - 1
                hijos.Append(4 + 2 * p).Append(" 0 R ")
            Next
            objetos.Add(Ascii("<< /Type /Pages /Kids [" & hijos.ToString() & "] /Count " & paginas & " >>"))
            objetos.Add(Ascii("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>"))
            For p As Integer = 0 To paginas - 1
                objetos.Add(Ascii("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>"))
                Dim contenido As New IO.MemoryStream
                Agregar(contenido, Ascii("BT /F1 8 Tf 10 TL 36 756 Td" & vbLf))
                For i As Integer = p * LineasPorPagina To Math.Min(cortas.Count, (p + 1) * LineasPorPagina) - 1
                    Agregar(contenido, Ascii("("))
                    Agregar(contenido, Texto(cortas(i)))
                    Agregar(contenido, Ascii(") Tj T*" & vbLf))
                Next
                Agregar(contenido, Ascii("ET"))
                Dim flujo As New IO.MemoryStream
                Agregar(flujo, Ascii("<< /Length " & contenido.Length & " >>" & vbLf & "stream" & vbLf))
                Agregar(flujo, contenido.ToArray())
                Agregar(flujo, Ascii(vbLf & "endstream"))
                objetos.Add(flujo.ToArray())
            Next

            Dim salida As New IO.MemoryStream
            Agregar(salida, Ascii("%PDF-1.4" & vbLf))
            Dim posiciones As New List(Of Long)
            For i As Integer = 0 To objetos.Count - 1
                posiciones.Add(salida.Length)
                Agregar(salida, Ascii((i + 1) & " 0 obj" & vbLf))
                Agregar(salida, objetos(i))
                Agregar(salida, Ascii(vbLf & "endobj" & vbLf))
            Next
            Dim xref As Long = salida.Length
            Dim tabla As New Text.StringBuilder
            tabla.Append("xref" & vbLf & "0 " & (objetos.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each pos As Long In posiciones
                tabla.Append(pos.ToString("0000000000")).Append(" 00000 n " & vbLf)
            Next
            tabla.Append("trailer" & vbLf & "<< /Size " & (objetos.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Agregar(salida, Ascii(tabla.ToString()))
            Return salida.ToArray()
        End Function

        Private Function Ascii(s As String) As Byte()
            Return Text.Encoding.ASCII.GetBytes(s)
        End Function

        ''' <summary>A PDF string body in WinAnsi (Latin-1 range and the euro sign, others as ?), with ( ) \ escaped.</summary>
        Private Function Texto(s As String) As Byte()
            Dim bytes As New List(Of Byte)
            For Each c As Char In s
                Dim code As Integer = AscW(c)
                If c = "("c OrElse c = ")"c OrElse c = "\"c Then bytes.Add(92)
                If code = &H20AC Then code = 128 ' euro sign
                bytes.Add(If(code >= 32 AndAlso code < 256 AndAlso code <> 127, CByte(code), CByte(63)))
            Next
            Return bytes.ToArray()
        End Function

        Private Sub Agregar(destino As IO.MemoryStream, datos As Byte())
            destino.Write(datos, 0, datos.Length)
        End Sub

    End Module

End Namespace
