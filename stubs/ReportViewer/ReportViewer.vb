' Stand-in for Microsoft Report Viewer (Microsoft.ReportViewer.WinForms, namespace
' Microsoft.Reporting.WinForms). It is not a report renderer and reads no .rdlc: it shows the rows of
' the report's data sources, writes them as a plain-text PDF and prints them as text.
Namespace Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
    End Enum

    ''' <summary>A render warning; this stand-in never gives one.</summary>
    Public Class Warning
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public ReadOnly Property Values As New System.Collections.Specialized.StringCollection

        Public Sub New(name As String, value As String)
            Me.Name = name
            Values.Add(value)
        End Sub
    End Class

    ''' <summary>A named source of rows: a DataTable, a BindingSource or any list.</summary>
    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public Property ReportPath As String
        Public Property EnableExternalImages As Boolean
        Public Property EnableHyperlinks As Boolean
        Public ReadOnly Property DataSources As New ReportDataSourceCollection
        Friend ReadOnly Parametros As New List(Of ReportParameter)

        Public Sub SetParameters(parameter As ReportParameter)
            SetParameters({parameter})
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Parametros.RemoveAll(Function(x) x.Name = p.Name)
                Parametros.Add(p)
            Next
        End Sub

        Public Function Render(format As String) As Byte()
            Return Render(format, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        End Function

        ''' <summary>Only "PDF" is written: the report name, its parameters and the rows of each source.</summary>
        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                               ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("Formato no soportado: " & format)
            End If
            mimeType = "application/pdf"
            encoding = Nothing
            fileNameExtension = "pdf"
            streams = New String() {}
            warnings = New Warning() {}
            Return Pdf.Escribir(Lineas())
        End Function

        Friend ReadOnly Property NombreReporte As String
            Get
                If Not String.IsNullOrEmpty(ReportPath) Then Return IO.Path.GetFileNameWithoutExtension(ReportPath)
                Dim nombre As String = If(ReportEmbeddedResource, "")
                If nombre.EndsWith(".rdlc", StringComparison.OrdinalIgnoreCase) Then nombre = nombre.Substring(0, nombre.Length - 5)
                Return nombre.Substring(nombre.LastIndexOf("."c) + 1)
            End Get
        End Property

        Friend Function Encabezado() As List(Of String)
            Dim lineas As New List(Of String) From {"Reporte: " & NombreReporte}
            For Each p As ReportParameter In Parametros
                lineas.Add(p.Name & " = " & String.Join(", ", p.Values.Cast(Of String)()))
            Next
            Return lineas
        End Function

        ''' <summary>The text of the report: header, then per source its name, column names and rows.</summary>
        Friend Function Lineas() As List(Of String)
            Dim texto As List(Of String) = Encabezado()
            For Each ds As ReportDataSource In DataSources
                Dim cols As List(Of System.ComponentModel.PropertyDescriptor) = Columnas(ds.Value)
                Dim filas As IList = ListBindingHelper.GetList(ds.Value)
                texto.Add("")
                texto.Add("[" & ds.Name & "] " & If(filas Is Nothing, 0, filas.Count) & " fila(s)")
                texto.Add(String.Join(" | ", cols.Select(Function(c) c.Name)))
                If filas Is Nothing Then Continue For
                For Each fila As Object In filas
                    texto.Add(String.Join(" | ", cols.Select(Function(c) Celda(c.GetValue(fila)))))
                Next
            Next
            Return texto
        End Function

        ''' <summary>
        ''' The columns shown. Images (byte arrays) and secrets (the keys, token and passwords of
        ''' datosgenerales and usuarios) are left out, so the PDFs mailed to customers carry none.
        ''' </summary>
        Friend Shared Function Columnas(valor As Object) As List(Of System.ComponentModel.PropertyDescriptor)
            Dim lista As New List(Of System.ComponentModel.PropertyDescriptor)
            For Each c As System.ComponentModel.PropertyDescriptor In ListBindingHelper.GetListItemProperties(valor)
                If Mostrar(c.Name, c.PropertyType) Then lista.Add(c)
            Next
            Return lista
        End Function

        Friend Shared Function Mostrar(nombre As String, tipo As Type) As Boolean
            If tipo Is GetType(Byte()) OrElse GetType(IList).IsAssignableFrom(tipo) Then Return False
            Dim n As String = nombre.ToLowerInvariant()
            Return Not (n.Contains("clave") OrElse n.Contains("token") OrElse n.Contains("contrasena") OrElse n.Contains("pass"))
        End Function

        Private Shared Function Celda(valor As Object) As String
            If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
            Dim texto As String = valor.ToString().Replace(vbCr, " ").Replace(vbLf, " ")
            If texto.Length > 60 Then texto = texto.Substring(0, 57) & "..."
            Return texto
        End Function
    End Class

    ''' <summary>
    ''' Shows the report name and parameters above one grid per data source, and prints the report's
    ''' text on the default printer.
    ''' </summary>
    Public Class ReportViewer
        Inherits UserControl

        Private _localReport As New LocalReport
        Private ReadOnly _encabezado As New Label
        Private ReadOnly _fuentes As New TabControl
        Private _lineasImpresion As List(Of String)
        Private _lineaImpresa As Integer

        Public Property ProcessingMode As ProcessingMode

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        Public Sub New()
            _fuentes.Dock = DockStyle.Fill
            _encabezado.Dock = DockStyle.Top
            _encabezado.AutoSize = True
            _encabezado.Padding = New Padding(4)
            Controls.Add(_fuentes)
            Controls.Add(_encabezado)
        End Sub

        ''' <summary>Drops the report, its sources and parameters.</summary>
        Public Sub Reset()
            _localReport = New LocalReport
            _fuentes.TabPages.Clear()
            _encabezado.Text = ""
        End Sub

        ''' <summary>Shows the header and one read-only grid per data source.</summary>
        Public Sub RefreshReport()
            _encabezado.Text = String.Join(vbCrLf, _localReport.Encabezado())
            For Each pagina As TabPage In _fuentes.TabPages.Cast(Of TabPage)().ToList()
                pagina.Dispose()
            Next
            For Each ds As ReportDataSource In _localReport.DataSources
                Dim grid As New DataGridView With {
                    .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                    .AllowUserToDeleteRows = False, .DataSource = ds.Value}
                AddHandler grid.DataBindingComplete, AddressOf OcultarColumnas
                Dim pagina As New TabPage(ds.Name)
                pagina.Controls.Add(grid)
                _fuentes.TabPages.Add(pagina)
            Next
        End Sub

        Private Sub OcultarColumnas(sender As Object, e As DataGridViewBindingCompleteEventArgs)
            For Each c As DataGridViewColumn In DirectCast(sender, DataGridView).Columns
                If c.ValueType IsNot Nothing AndAlso Not LocalReport.Mostrar(c.DataPropertyName, c.ValueType) Then c.Visible = False
            Next
        End Sub

        ''' <summary>Prints the report's text on the default printer.</summary>
        Public Function PrintDialog() As DialogResult
            _lineasImpresion = _localReport.Lineas()
            _lineaImpresa = 0
            Using documento As New Drawing.Printing.PrintDocument()
                documento.DocumentName = _localReport.NombreReporte
                AddHandler documento.PrintPage, AddressOf ImprimirPagina
                documento.Print()
            End Using
            Return DialogResult.OK
        End Function

        Private Sub ImprimirPagina(sender As Object, e As Drawing.Printing.PrintPageEventArgs)
            Using fuente As New Font("Courier New", 8)
                Dim alto As Single = fuente.GetHeight(e.Graphics)
                Dim y As Single = e.MarginBounds.Top
                While _lineaImpresa < _lineasImpresion.Count AndAlso y + alto <= e.MarginBounds.Bottom
                    e.Graphics.DrawString(_lineasImpresion(_lineaImpresa), fuente, Brushes.Black, e.MarginBounds.Left, y)
                    y += alto
                    _lineaImpresa += 1
                End While
            End Using
            e.HasMorePages = _lineaImpresa < _lineasImpresion.Count
        End Sub
    End Class

End Namespace
