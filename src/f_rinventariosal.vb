' Values inventory as of a chosen date from kardex movement rows and shows the result as an RDLC
' report. The calculation button loads catalog costs and descriptions, walks the kardex rows up to
' the date, and keeps per-code entries, exits and a weighted purchase cost. It writes one row per
' code into the grid ddatos2, stores the grand total in datosgenerales, then clicks btnImprimir.
' That handler reads the grid back into a DataTable and binds it, with datosgenerales, to a report
' copied into a fixed folder. The grid and _fechaHasta are the state shared between the
' calculation and the report.
Imports Microsoft.Reporting.WinForms

Public Class f_rinventariosal

    Private data As New conexion
    ''' <summary>
    ''' Set by Button1_Click and read by CargarReporteEnViewer; while it still holds the default
    ''' Date, the report's p_hasta parameter is not set.
    ''' </summary>
    Private _fechaHasta As Date

    ''' <summary>
    ''' Folder the report definition is copied into before loading; ObtenerRutaRdlc creates it when
    ''' it is missing.
    ''' </summary>
    Private Const CARPETA_RDLC_FIJA As String = "C:\certificado\rdlc"
    Private Const NOMBRE_RDLC As String = "r_inventarioalx2.rdlc"

#Region "BOTON GENERADOR DE DATOS"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' kardex.fecha_count is compared as a count of days since this base date. For example, a
        ' cutoff of 15/01/2024 gives fechacontable = 14, so only rows with fecha_count <= 14 are
        ' read.
        Dim fechahasta As Date = CDate("1/1/2024")
        _fechaHasta = thasta.Value.Date
        Dim fechacontable As Integer = DateDiff(DateInterval.Day, fechahasta, _fechaHasta)

        Dim dicCosto As Dictionary(Of String, Double) = Nothing
        Dim dicDesc As Dictionary(Of String, String) = Nothing
        ' Both dictionaries are created before CargarCatalogo's own Try, so they come back empty
        ' rather than Nothing when the catalog can't be read.
        CargarCatalogo(dicCosto, dicDesc)

        Try
            ' The grid is emptied and the new-row placeholder is turned off, so every grid row is
            ' a computed code.
            ddatos2.DataSource = Nothing
            ddatos2.Rows.Clear()
            ddatos2.Refresh()
            ddatos2.AllowUserToAddRows = False

            Dim tabla2 As DataTable = data.consultar("SELECT codigo, descripcion, cantidad, desde, para, preciounitario FROM kardex WHERE fecha_count <= " & fechacontable & " ORDER BY descripcion")

            If tabla2 Is Nothing OrElse tabla2.Rows.Count = 0 Then
                MsgBox("Kardex no trae registros.", MsgBoxStyle.Information, "Aviso")
                ' Exit Sub skips the total update and the report, so the previous report stays on
                ' screen.
                Exit Sub
            End If

            Dim dicEntradas As New Dictionary(Of String, Double)
            Dim dicsalidas As New Dictionary(Of String, Double)
            Dim diccDescripcion As New Dictionary(Of String, String)
            Dim dicCostoPromedio As New Dictionary(Of String, Double)
            Dim dicexis As New Dictionary(Of String, Double)

            ' RECORRER KARDEX
            For Each filaKardex As DataRow In tabla2.Rows

                Dim lcodigo As String = If(IsDBNull(filaKardex!codigo), "", filaKardex!codigo.ToString().Trim)
                ' Rows without a code are ignored and never create a grid row.
                If lcodigo = "" Then Continue For

                Dim descripcionKardex As String = If(IsDBNull(filaKardex!descripcion), "", filaKardex!descripcion.ToString().Trim)
                Dim paraKx As String = If(IsDBNull(filaKardex!para), "", filaKardex!para.ToString().Trim.ToUpper())
                Dim desdeKx As String = If(IsDBNull(filaKardex!desde), "", filaKardex!desde.ToString().Trim.ToUpper())

                ' cantidad
                Dim cantidad As Double = 0
                ' If TryParse fails, it leaves cantidad at 0, so an unparseable quantity adds
                ' nothing. Parsing uses the current culture.
                If Not IsDBNull(filaKardex!cantidad) Then Double.TryParse(filaKardex!cantidad.ToString(), cantidad)

                ' costo unitario (PU)
                Dim preciokx As Double = 0
                If Not IsDBNull(filaKardex!preciounitario) Then Double.TryParse(filaKardex!preciounitario.ToString(), preciokx)

                ' The kardex dictionaries use the default case-sensitive comparer, while the
                ' catalog ones ignore case. Codes that differ only in case become separate rows
                ' that share one catalog entry.
                If Not dicEntradas.ContainsKey(lcodigo) Then dicEntradas.Add(lcodigo, 0.0)
                If Not dicsalidas.ContainsKey(lcodigo) Then dicsalidas.Add(lcodigo, 0.0)

                ' Descripción del catálogo (si existe)
                Dim zdescripcion As String = ""
                If dicDesc IsNot Nothing AndAlso dicDesc.ContainsKey(lcodigo) Then
                    zdescripcion = dicDesc(lcodigo)
                End If

                ' The catalog description wins. Otherwise the description from the first kardex
                ' row seen for the code is kept, and later rows never replace it.
                If zdescripcion.Trim <> "" Then
                    If Not diccDescripcion.ContainsKey(lcodigo) Then diccDescripcion.Add(lcodigo, zdescripcion)
                Else
                    If Not diccDescripcion.ContainsKey(lcodigo) Then diccDescripcion.Add(lcodigo, descripcionKardex)
                End If

                ' Valor acumulado
                If Not dicCostoPromedio.ContainsKey(lcodigo) Then dicCostoPromedio.Add(lcodigo, 0.0)

                ' Cantidad acumulada
                If Not dicexis.ContainsKey(lcodigo) Then dicexis.Add(lcodigo, 0.0)

                Dim esSucursalPara As Boolean = EsSucursal(paraKx)
                Dim esSucursalDesde As Boolean = EsSucursal(desdeKx)

                Dim esAjusteIniPara As Boolean = EsAjusteInventario(desdeKx)
                Dim esAjusteFinPara As Boolean = EsAjusteInventario(paraKx)

                Dim entraDesdeOTROS As Boolean = (desdeKx = "OTROS")
                Dim saleAOTROS As Boolean = (paraKx = "OTROS")

                ' ENTRADAS FÍSICAS (hacia sucursal)
                If esSucursalPara Then
                    ' A transfer such as SUC1 to SUC2 counts as both an entry and an exit, so it
                    ' nets to zero stock change for that code.
                    dicEntradas(lcodigo) += cantidad
                End If

                ' SALIDAS FÍSICAS (desde sucursal)
                If esSucursalDesde Then
                    dicsalidas(lcodigo) += cantidad
                End If

                ' ENTRADAS A VALOR: solo entradas a sucursal que no vienen de otra sucursal, ni son ajustes, ni de/para "OTROS"
                If esSucursalPara AndAlso Not esSucursalDesde AndAlso Not esAjusteIniPara AndAlso Not esAjusteFinPara AndAlso Not entraDesdeOTROS AndAlso Not saleAOTROS Then
                    dicexis(lcodigo) += cantidad
                    dicCostoPromedio(lcodigo) += (cantidad * preciokx)
                End If

            Next

            ' Unión de códigos con entradas o salidas
            Dim keysUnion As New HashSet(Of String)(dicEntradas.Keys)

            For Each k As String In dicsalidas.Keys
                keysUnion.Add(k) ' asegura traer códigos que solo salieron
            Next

            For Each key As String In keysUnion
                Dim ent As Double = If(dicEntradas.ContainsKey(key), dicEntradas(key), 0)
                Dim sal As Double = If(dicsalidas.ContainsKey(key), dicsalidas(key), 0)
                ' Stock at the cutoff date is entries minus exits. It can be negative when exits
                ' exceed entries.
                Dim ajusteinicial As Double = ent - sal

                ' CALCULOS PARA COSTO PROMEDIO Y COSTO TOTAL
                Dim exis As Double = If(dicexis.ContainsKey(key), dicexis(key), 0)
                Dim cP As Double = If(dicCostoPromedio.ContainsKey(key), dicCostoPromedio(key), 0)
                Dim prom As Double = 0
                ' With no qualifying entries, prom stays 0 and no division happens.
                If exis > 0 Then prom = cP / exis

                ' costo actual desde catálogo (fallback)
                Dim costoact As Double = 0
                If dicCosto IsNot Nothing AndAlso dicCosto.ContainsKey(key) Then costoact = dicCosto(key)

                ' Regla de costo final:
                ' 1) Costos actuales: usa el costo del catálogo
                ' 2) Costos promedio y 0 del catálogo: usa el promedio si existe, si no el del catálogo
                ' 3) Costos promedio: usa el promedio puro
                Dim pu As Double = 0
                ' With prom = 0 and a catalog cost of 12, the second option gives pu = 12, while
                ' pure average gives pu = 0 and so a total of 0.
                If r_costosactuales.Checked Then
                    pu = costoact
                ElseIf r_costopmy0catalogo.Checked Then
                    If prom > 0 Then pu = prom Else pu = costoact
                Else
                    pu = prom  ' costo promedio puro
                End If
                ' A negative stock produces a negative total. Those rows are excluded later unless
                ' tincluirdatosnegativos is checked.
                Dim total As Double = ajusteinicial * pu

                ' ***************************************************
                ' ********SE LLENA EL DATAGRIDVIEW***************
                ' ***************************************************
                Dim rowIdx As Integer = ddatos2.Rows.Add()
                ' Cell indexes 0 to 6 are also read by the total loop below (4 and 6) and by
                ' GridToDataTable. Changing the column order means changing all three.
                ddatos2.Rows(rowIdx).Cells(0).Value = key
                ddatos2.Rows(rowIdx).Cells(1).Value = If(diccDescripcion.ContainsKey(key), diccDescripcion(key), "")
                ddatos2.Rows(rowIdx).Cells(2).Value = ent
                ddatos2.Rows(rowIdx).Cells(3).Value = sal
                ddatos2.Rows(rowIdx).Cells(4).Value = ajusteinicial
                ddatos2.Rows(rowIdx).Cells(5).Value = pu
                ddatos2.Rows(rowIdx).Cells(6).Value = total
            Next

            ' The report receives rows in the grid's order, so this sort by description sets the
            ' report order.
            ddatos2.Sort(ddatos2.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            ' Formats affect display only; the cells still hold Double values.
            ddatos2.Columns(2).DefaultCellStyle.Format = "N2"
            ddatos2.Columns(3).DefaultCellStyle.Format = "N2"
            ddatos2.Columns(4).DefaultCellStyle.Format = "N2"
            ddatos2.Columns(5).DefaultCellStyle.Format = "N4"
            ddatos2.Columns(6).DefaultCellStyle.Format = "N2"

        Catch ex As Exception
            ' After an error, execution continues to the total and the report using whatever rows
            ' the grid already holds.
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try


        ' This uses the same negative/zero filter as GridToDataTable, so the stored total matches
        ' the rows the report shows.
        Dim totalgeneral As Double = 0
        '--------------SE RECORRE EL DATAGRIDVIEW----TOTAL INVENTARIO A LA FECHA----->para mandarlo a un TEXTBOX EN EL REPORTE
        For Each row As DataGridViewRow In ddatos2.Rows
            If row.IsNewRow Then Continue For

            Dim existencia As Double = 0
            ' Each Double cell is turned into a string and parsed back in the current culture.
            Double.TryParse(If(row.Cells(4).Value, "0").ToString(), existencia)
            If tincluirdatosnegativos.Checked = False AndAlso existencia <= 0 Then
                Continue For
            End If
            Dim costototal As Double = 0
            Double.TryParse(If(row.Cells(6).Value, "0").ToString(), costototal)
            totalgeneral += costototal
        Next
        'se guarda el total para utilizarlo en el reporte.
        data.ejecutarcomandoOledb("UPDATE datosgenerales SET encabezadoreportes2 = '" & totalgeneral.ToString("N2") & "'")
        ' PerformClick raises the Click event only if btnImprimir can be selected, meaning it is
        ' visible and enabled.
        btnImprimir.PerformClick()
    End Sub

    ''' <summary>
    ''' ByRef returns both dictionaries, which are keyed case-insensitively. An empty table or a
    ''' failing query leaves them empty, and kardex descriptions and average costs then take over.
    ''' </summary>
    Private Sub CargarCatalogo(ByRef dicCosto As Dictionary(Of String, Double), ByRef dicDesc As Dictionary(Of String, String))

        ' Diccionarios para el catalogo de productos
        dicCosto = New Dictionary(Of String, Double)(StringComparer.OrdinalIgnoreCase) ' Diccionario para el costo
        dicDesc = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)  ' Diccionario para la descripción
        ' CATALOGO (fuente de verdad para COSTO y DESCRIPCION)
        Try
            Dim tblCat As DataTable = data.consultar("SELECT codigo, descripcion, costo FROM productos")
            If tblCat Is Nothing OrElse tblCat.Rows.Count = 0 Then Exit Sub
            For Each rCat As DataRow In tblCat.Rows
                Dim codigo As String = If(IsDBNull(rCat!codigo), "", rCat!codigo.ToString().Trim)
                If codigo = "" Then Continue For
                Dim descripcion As String = If(IsDBNull(rCat!descripcion), "", rCat!descripcion.ToString().Trim)
                Dim costo As Double = 0
                If Not IsDBNull(rCat!costo) Then Double.TryParse(rCat!costo.ToString(), costo)
                ' A duplicate catalog code keeps its last row's cost. An empty description is not
                ' stored, so the kardex description is used instead.
                dicCosto(codigo) = costo
                If descripcion <> "" Then dicDesc(codigo) = descripcion
            Next
        Catch
            ' Si no existe catálogo (raro), dejamos diccionarios vacíos y se llena con kardex.
        End Try

    End Sub

    ''' <summary>
    ''' Only SUC1 to SUC10 match after trimming and upper-casing. For example, " suc3" is true and
    ''' "SUC11" is false.
    ''' </summary>
    Private Function EsSucursal(ByVal v As String) As Boolean
        If v Is Nothing Then Return False
        v = v.Trim.ToUpper
        Select Case v
            Case "SUC1", "SUC2", "SUC3", "SUC4", "SUC5", "SUC6", "SUC7", "SUC8", "SUC9", "SUC10"
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Both words may appear anywhere in the value. "AJUSTE DE INVENTARIO" is true; "AJUSTE" alone
    ''' is false.
    ''' </summary>
    Private Function EsAjusteInventario(v As String) As Boolean
        If v Is Nothing Then Return False
        v = v.Trim.ToUpper
        If v = "" Then Return False
        Return v.Contains("AJUSTE") AndAlso v.Contains("INVENTARIO")
    End Function

#End Region

    ''' <summary>
    ''' Column names must match the fields of the report's dsinventario dataset. costototal comes
    ''' before costopromedio here, the reverse of the grid, and Rows.Add follows this table's order.
    ''' </summary>
    Private Function GridToDataTable(dgv As DataGridView) As DataTable
        Dim dt As New DataTable()

        dt.Columns.Add("codigo", GetType(String))
        dt.Columns.Add("descripcion", GetType(String))
        dt.Columns.Add("totalentradas", GetType(Double))
        dt.Columns.Add("totalsalidas", GetType(Double))
        dt.Columns.Add("existencias", GetType(Double))
        dt.Columns.Add("costototal", GetType(Double))
        dt.Columns.Add("costopromedio", GetType(Double))

        For Each row As DataGridViewRow In dgv.Rows
            If row.IsNewRow Then Continue For

            Dim codigo As String = (If(row.Cells(0).Value, "")).ToString()
            Dim descripcion As String = (If(row.Cells(1).Value, "")).ToString()

            Dim totalentradas As Double = 0
            Double.TryParse((If(row.Cells(2).Value, "0")).ToString(), totalentradas)

            Dim totalsalidas As Double = 0
            Double.TryParse((If(row.Cells(3).Value, "0")).ToString(), totalsalidas)

            Dim existencias As Double = 0
            Double.TryParse((If(row.Cells(4).Value, "0")).ToString(), existencias)
            ' Rows with zero or negative stock are left out unless tincluirdatosnegativos is
            ' checked.
            If tincluirdatosnegativos.Checked = False AndAlso existencias <= 0 Then
                Continue For
            End If

            Dim costopromedio As Double = 0
            Double.TryParse((If(row.Cells(5).Value, "0")).ToString(), costopromedio)
            Dim costototal As Double = 0
            Double.TryParse((If(row.Cells(6).Value, "0")).ToString(), costototal)
            dt.Rows.Add(codigo, descripcion, totalentradas, totalsalidas, existencias, costototal, costopromedio)
        Next

        Return dt
    End Function

    ''' <summary>
    ''' Returns the path of the report in the fixed folder and refreshes that copy from the startup
    ''' folder or from its reportes\inventario subfolder. It returns "" after showing a message when
    ''' no source is found or an error occurs.
    ''' </summary>
    Private Function ObtenerRutaRdlc() As String
        Try
            Dim rutaFija As String = IO.Path.Combine(CARPETA_RDLC_FIJA, NOMBRE_RDLC)
            Dim rutaOrigen As String = IO.Path.Combine(Application.StartupPath, NOMBRE_RDLC)
            If Not IO.File.Exists(rutaOrigen) Then

                Dim rutaSub As String = IO.Path.Combine(Application.StartupPath, "reportes\inventario\r_inventarioalx2.rdlc")

                If IO.File.Exists(rutaSub) Then
                    rutaOrigen = rutaSub
                Else
                    MsgBox("No se encontró el RDLC de origen en:" & vbCrLf &
                       "- " & IO.Path.Combine(Application.StartupPath, NOMBRE_RDLC) & vbCrLf &
                       "- " & rutaSub,
                       MsgBoxStyle.Critical, "Reporte no encontrado")
                    Return ""
                End If
            End If

            If Not IO.Directory.Exists(CARPETA_RDLC_FIJA) Then
                IO.Directory.CreateDirectory(CARPETA_RDLC_FIJA)
            End If

            If Not IO.File.Exists(rutaFija) Then
                IO.File.Copy(rutaOrigen, rutaFija, True)
                Return rutaFija
            End If

            Dim fechaOrigen As DateTime = IO.File.GetLastWriteTime(rutaOrigen)
            Dim fechaFija As DateTime = IO.File.GetLastWriteTime(rutaFija)

            ' Copying with File.Copy keeps the source's last-write time on Windows, so the copy is
            ' repeated only when either file changes afterward. Any edit to the fixed copy is
            ' overwritten.
            If fechaOrigen <> fechaFija Then
                IO.File.Copy(rutaOrigen, rutaFija, True)
            End If

            Return rutaFija

        Catch ex As Exception
            MsgBox("Error preparando RDLC:" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Error")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' The data is built first and the datosgenerales check returns before the viewer is reset. A
    ''' missing report path also stops before data sources are attached.
    ''' </summary>
    Private Sub CargarReporteEnViewer()
        Try
            Dim dt As DataTable = GridToDataTable(ddatos2)
            Dim dtGen As DataTable = ObtenerDatosGenerales()

            If dtGen Is Nothing OrElse dtGen.Rows.Count = 0 Then
                MsgBox("No hay datos en 'datosgenerales'.", MsgBoxStyle.Exclamation, "Aviso")
                Return
            End If

            ReportViewer1.Reset()
            ReportViewer1.ProcessingMode = ProcessingMode.Local

            Dim rutaRdlc As String = ObtenerRutaRdlc()
            If rutaRdlc = "" Then Return

            ReportViewer1.LocalReport.ReportPath = rutaRdlc

            ReportViewer1.LocalReport.DataSources.Clear()
            ' The names "dsinventario" and "datosgenerales" must match the dataset names declared
            ' in the report definition.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("dsinventario", dt))
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("datosgenerales", dtGen))

            ' This compares against the default Date, so p_hasta is set only after a calculation
            ' has run.
            If _fechaHasta <> Nothing Then
                Dim pHasta As New ReportParameter("p_hasta", _fechaHasta.ToString("dd/MM/yyyy"))
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pHasta})
            End If

            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MsgBox("Error al cargar el reporte:" & vbCrLf & ex.Message & vbCrLf & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ""), MsgBoxStyle.Critical, "Error ReportViewer")
        End Try
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        ' Since the grid's new-row placeholder is off after a calculation, zero rows means nothing
        ' was computed.
        If ddatos2.Rows.Count = 0 Then
            MsgBox("No hay datos para visualizar.", MsgBoxStyle.Information)
        Else
            CargarReporteEnViewer()
        End If
    End Sub

    Private Function ObtenerDatosGenerales() As DataTable
        ' Only one row of datosgenerales is passed to the report, including the total stored by
        ' Button1_Click.
        Dim dt As DataTable = data.consultar("SELECT * FROM datosgenerales LIMIT 1")
        Return dt
    End Function

    Private Sub f_rinventariosal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
