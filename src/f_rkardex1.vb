' Builds a kardex report for each product from the kardex table, covering movements up to a chosen
' date, and shows it in a local ReportViewer. btnGenerar_Click queries the movement rows sorted by
' product and day. It walks them once, keeping a running stock and cost for each product, and
' fills the table made by CrearDTKardex. CalcularProveedor and EsSucursal classify each movement
' by its desde and para ends. CargarReporte then binds that table and the first datosgenerales row
' to an RDLC file, which ObtenerRutaRdlc copies into a fixed folder before use.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Public Class f_rkardex1

    ''' <summary>
    ''' Connection whose consultar method returns a DataTable for a SQL string; it supplies both the
    ''' movement rows and the report header data.
    ''' </summary>
    Dim data As New conexion
    Dim _fechaHasta As Date
    Public fechainicio As Date = "1/1/2024"

    ''' <summary>
    ''' The report definition is copied into this folder, and the viewer always loads the RDLC from
    ''' here rather than from the application folder.
    ''' </summary>
    Private Const CARPETA_RDLC_FIJA As String = "C:\certificado\rdlc"
    Private Const NOMBRE_RDLC As String = "r_dskardex.rdlc"

    Private Sub btnGenerar_Click(sender As System.Object, e As System.EventArgs) Handles btnGenerar.Click

        ' fecha_count stores a number of days from this base date, so the cutoff date is turned
        ' into the same count and each row's count is turned back into a date.
        Dim fechaBase As Date = CDate("1/1/2024")

        _fechaHasta = thasta.Value.Date
        ' Example: a cutoff of 2024-01-31 gives 30, so rows with fecha_count up to 30 are included
        ' and the cutoff day itself counts.
        Dim diasHasta As Integer = CInt(DateDiff(DateInterval.Day, fechaBase, _fechaHasta))

        Dim codigoFiltro As String = tcodigo.Text.Trim()

        Try
            Dim sql As String =
            "SELECT fecha_count, tipodocumento, doc_referencia, codigo, descripcion, desde, para, cantidad, preciounitario " &
            "FROM kardex " &
            "WHERE fecha_count <= " & diasHasta & " "

            If codigoFiltro <> "" Then
                ' An empty code box lists every product; otherwise backslashes and single quotes
                ' are doubled before the code is placed inside the literal.
                sql &= " AND codigo = '" & codigoFiltro.Replace("\", "\\").Replace("'", "''") & "' "
            End If

            ' The loop below resets its running totals only when the code changes, so it needs
            ' rows grouped by product and in day order.
            sql &= " ORDER BY codigo ASC, fecha_count ASC"

            Dim dtK As DataTable = data.consultar(sql)
            If dtK Is Nothing OrElse dtK.Rows.Count = 0 Then
                MsgBox("Kardex no trae registros.", vbInformation, "Aviso")
                Return
            End If

            Dim dtKardex As DataTable = CrearDTKardex()

            ' Running state for one product: stock quantity, weighted average cost, and
            ' existenciaVM, which holds the latest purchase unit price.
            Dim codigoActual As String = ""

            Dim existenciaAcum As Double = 0.0
            Dim costoPromAcum As Double = 0.0
            Dim existenciaVM As Double = 0.0
            Dim importeVM As Double = 0.0
            Dim precioPromSalVM As Double = 0.0
            For Each rk As DataRow In dtK.Rows

                Dim codigoMov As String = If(IsDBNull(rk("codigo")), "", rk("codigo").ToString().Trim())
                Dim descripcion As String = If(IsDBNull(rk("descripcion")), "", rk("descripcion").ToString().Trim())

                ' The comparison ignores case, and because an empty codigoActual also triggers the
                ' reset, rows with an empty code never carry a balance over from the row before.
                If codigoActual = "" OrElse Not codigoMov.Equals(codigoActual, StringComparison.OrdinalIgnoreCase) Then
                    codigoActual = codigoMov
                    existenciaAcum = 0.0
                    costoPromAcum = 0.0
                    existenciaVM = 0.0
                    importeVM = 0.0
                    precioPromSalVM = 0.0
                End If

                Dim tipodoc As String = If(IsDBNull(rk("tipodocumento")), "", rk("tipodocumento").ToString().Trim())
                Dim tipoU As String = tipodoc.ToUpper()

                Dim docRef As String = If(IsDBNull(rk("doc_referencia")), "", rk("doc_referencia").ToString().Trim())

                Dim desde As String = If(IsDBNull(rk("desde")), "", rk("desde").ToString().Trim())
                Dim para As String = If(IsDBNull(rk("para")), "", rk("para").ToString().Trim())
                Dim desdeU As String = desde.ToUpper()
                Dim paraU As String = para.ToUpper()

                Dim cant As Double = 0.0
                Double.TryParse(If(IsDBNull(rk("cantidad")), "0", rk("cantidad").ToString()), cant)

                Dim prec As Double = 0.0
                Double.TryParse(If(IsDBNull(rk("preciounitario")), "0", rk("preciounitario").ToString()), prec)

                ' Zero-quantity rows are dropped before they touch the running state.
                If Math.Abs(cant) < 0.0000001 Then Continue For

                Dim diasMov As Integer = 0
                ' A null or unreadable day count becomes 0, which maps to the base date.
                Integer.TryParse(If(IsDBNull(rk("fecha_count")), "0", rk("fecha_count").ToString()), diasMov)
                Dim fechaMov As Date = fechaBase.AddDays(diasMov)
                Dim fechaMovTexto As String = fechaMov.ToString("dd/MM/yyyy")

                Dim proveedor As String = CalcularProveedor(tipoU, desde, para)

                Dim esSucurDestino As Boolean = EsSucursal(paraU)
                Dim esSucurOrigen As Boolean = EsSucursal(desdeU)
                ' Only movements with a branch (SUC1 to SUC10) on at least one end affect the
                ' report; rows between two outside parties are skipped entirely.
                If (Not esSucurDestino) AndAlso (Not esSucurOrigen) Then
                    Continue For
                End If

                Dim esInvFinAjuste As Boolean = (tipoU.Contains("AJUSTE") AndAlso tipoU.Contains("INVENTARIO"))

                Dim esOtrosDestino As Boolean = (desdeU = "OTROS")
                Dim esOtrosOrigen As Boolean = (paraU = "OTROS")
                ' A purchase here means goods entering a branch from a non-branch end, excluding
                ' inventory-adjustment documents and rows where either end is OTROS; only
                ' purchases change the cost figures.
                Dim esCompraVM As Boolean = esSucurDestino AndAlso (Not esSucurOrigen) AndAlso (Not esInvFinAjuste) AndAlso (Not esOtrosDestino) AndAlso (Not esOtrosOrigen)

                Dim entCant As Double = 0.0
                Dim entCU As Double = 0.0
                Dim entTot As Double = 0.0
                Dim salCant As Double = 0.0
                Dim salCU As Double = 0.0
                Dim salTot As Double = 0.0
                If esSucurDestino Then
                    entCant = cant
                    If esCompraVM Then
                        existenciaVM = prec
                        ' The first purchase, or one that comes after stock or cost fell to zero
                        ' or below, simply takes its own price as the average.
                        If existenciaAcum <= 0 OrElse costoPromAcum <= 0 Then
                            costoPromAcum = prec
                        Else
                            ' Weighted average example: 10 units at 5 plus an entry of 10 units at
                            ' 8 gives (50 + 80) / 20 = 6.5.
                            Dim vAnt As Double = existenciaAcum * costoPromAcum
                            Dim vEnt As Double = entCant * prec
                            Dim cantEx As Double = existenciaAcum + entCant
                            If cantEx > 0.0 Then costoPromAcum = (vAnt + vEnt) / cantEx
                        End If
                    End If
                    ' Every entry is valued at its own row price, but entries that are not
                    ' purchases leave the average cost unchanged.
                    entCU = prec
                    entTot = entCant * entCU
                    existenciaAcum += entCant
                End If
                ' A transfer between two branches is both an entry and an exit on the same row, so
                ' the stock quantity nets to zero while both sides are shown.
                If esSucurOrigen Then
                    salCant = cant
                    ' The r_costoxcompra option chooses whether exits are costed at the latest
                    ' purchase price or at the weighted average.
                    Dim costoAplicado As Double = If(r_costoxcompra.Checked, existenciaVM, costoPromAcum)
                    salCU = costoAplicado
                    salTot = salCant * salCU
                    existenciaAcum -= salCant
                End If

                ' The closing value applies the same cost choice to the stock left after this
                ' row's entry and exit; for example, 20 units at an average of 6.5 gives 130.
                Dim costoSalAntes As Double = If(r_costoxcompra.Checked, existenciaVM, costoPromAcum)
                Dim exitot As Double = existenciaAcum * costoSalAntes

                If Math.Abs(entCant) < 0.0000001 AndAlso Math.Abs(salCant) < 0.0000001 Then Continue For

                If Math.Abs(entCant) < 0.0000001 AndAlso
                   Math.Abs(entTot) < 0.0000001 AndAlso
                   Math.Abs(salCant) < 0.0000001 AndAlso
                   Math.Abs(salTot) < 0.0000001 AndAlso
                   Math.Abs(existenciaAcum) < 0.0000001 AndAlso
                   Math.Abs(exitot) < 0.0000001 Then Continue For

                ' The argument order must match the column order defined in CrearDTKardex.
                dtKardex.Rows.Add(
                    fechaMovTexto,
                    tipodoc,
                    docRef,
                    proveedor,
                    entCant,
                    entCU,
                    entTot,
                    salCant,
                    salCU,
                    salTot,
                    existenciaAcum,
                    costoSalAntes,
                    exitot,
                    codigoMov,
                    descripcion
                )

            Next

            CargarReporte(dtKardex)

        Catch ex As Exception
            MsgBox("Error: " & ex.Message, vbCritical, "Error")
        End Try

    End Sub
    ''' <summary>
    ''' This table is bound as the report's dskardex data source, so these column names and types
    ''' are what the report fields read.
    ''' </summary>
    Private Function CrearDTKardex() As DataTable
        Dim dt As New DataTable()
        dt.Columns.Add("fecha", GetType(String))
        dt.Columns.Add("tipodocumento", GetType(String))
        dt.Columns.Add("doc_referencia", GetType(String))
        dt.Columns.Add("proveedor", GetType(String))
        dt.Columns.Add("ent_cant", GetType(Double))
        dt.Columns.Add("ent_costo", GetType(Double))
        dt.Columns.Add("ent_monto", GetType(Double))
        dt.Columns.Add("sal_cant", GetType(Double))
        dt.Columns.Add("sal_costo", GetType(Double))
        dt.Columns.Add("sal_monto", GetType(Double))
        dt.Columns.Add("exi_cant", GetType(Double))
        dt.Columns.Add("exi_costo", GetType(Double))
        dt.Columns.Add("exi_monto", GetType(Double))
        dt.Columns.Add("codigo", GetType(String))
        dt.Columns.Add("descripcion", GetType(String))
        Return dt
    End Function
    ''' <summary>
    ''' Picks the counterparty text: desde for an entry from outside into a branch, para for an exit
    ''' from a branch to outside, and both ends joined by an arrow for adjustments, transfers
    ''' between branches and any other case.
    ''' </summary>
    Private Function CalcularProveedor(tipodocU As String, desde As String, para As String) As String

        If (tipodocU.Contains("AJUSTE") AndAlso tipodocU.Contains("INVENTARIO")) Then
            Return desde & " -> " & para
        End If

        Dim desdeU As String = If(desde, "").Trim().ToUpper()
        Dim paraU As String = If(para, "").Trim().ToUpper()

        If EsSucursal(paraU) AndAlso Not EsSucursal(desdeU) Then Return desde
        If EsSucursal(desdeU) AndAlso Not EsSucursal(paraU) Then Return para
        Return desde & " -> " & para
    End Function

    ''' <summary>
    ''' Ignores case and surrounding spaces; exactly the ten codes SUC1 to SUC10 count as branches,
    ''' so SUC11 and a null value do not.
    ''' </summary>
    Private Function EsSucursal(v As String) As Boolean
        If v Is Nothing Then Return False
        v = v.Trim().ToUpper()
        Select Case v
            Case "SUC1", "SUC2", "SUC3", "SUC4", "SUC5",
             "SUC6", "SUC7", "SUC8", "SUC9", "SUC10"
                Return True
            Case Else
                Return False
        End Select
    End Function

    Private Sub CargarReporte(dtKardex As DataTable)
        Try
            ' Reset clears the previous report definition so the path and data sources can be set
            ' again on each generation.
            ReportViewer1.Reset()
            ReportViewer1.ProcessingMode = ProcessingMode.Local

            Dim rutaRdlc As String = ObtenerRutaRdlc()
            ' An empty path means ObtenerRutaRdlc has already shown its message, so no report is
            ' loaded.
            If rutaRdlc = "" Then Exit Sub

            ReportViewer1.LocalReport.ReportPath = rutaRdlc

            ReportViewer1.LocalReport.DataSources.Clear()
            ' Sources are matched to the report by the names dskardex and datosgenerales, and the
            ' header source is added only when its query returns a row.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("dskardex", dtKardex))

            Dim dtDatos As DataTable = data.consultar("SELECT * FROM datosgenerales LIMIT 1")
            If dtDatos IsNot Nothing AndAlso dtDatos.Rows.Count > 0 Then
                ReportViewer1.LocalReport.DataSources.Add(
                New ReportDataSource("datosgenerales", dtDatos))
            End If

            ReportViewer1.RefreshReport()

        Catch ex As Exception
            Dim msg As String = ex.Message
            ' The inner message is appended so that a wrapped cause is shown as well.
            If ex.InnerException IsNot Nothing Then msg &= vbCrLf & ex.InnerException.Message
            MsgBox("Error ReportViewer:" & vbCrLf & msg, vbCritical, "ReportViewer")
        End Try
    End Sub

    ''' <summary>
    ''' Finds the RDLC beside the executable, or under reportes\kardex there, copies it into the
    ''' fixed folder and returns the fixed path; after showing a message it returns an empty string
    ''' when no source exists or any file step fails.
    ''' </summary>
    Private Function ObtenerRutaRdlc() As String
        Try
            Dim rutaArchivoFijo As String = Path.Combine(CARPETA_RDLC_FIJA, NOMBRE_RDLC)

            Dim rutaRdlcOrigen As String = Path.Combine(Application.StartupPath, NOMBRE_RDLC)

            If Not File.Exists(rutaRdlcOrigen) Then
                Dim alterno As String = Path.Combine(Application.StartupPath, "reportes\kardex\r_dskardex.rdlc")
                If File.Exists(alterno) Then
                    rutaRdlcOrigen = alterno
                Else
                    MsgBox("No se encontró el RDLC de origen.", vbCritical, "Reporte no encontrado")
                    Return ""
                End If
            End If

            If Not Directory.Exists(CARPETA_RDLC_FIJA) Then
                Directory.CreateDirectory(CARPETA_RDLC_FIJA)
            End If

            If Not File.Exists(rutaArchivoFijo) Then
                File.Copy(rutaRdlcOrigen, rutaArchivoFijo, True)
            Else
                ' The copy is refreshed whenever the two last-write times differ, not only when
                ' the source is newer.
                Dim fechaOrigen As Date = File.GetLastWriteTime(rutaRdlcOrigen)
                Dim fechaFijo As Date = File.GetLastWriteTime(rutaArchivoFijo)
                If fechaOrigen <> fechaFijo Then
                    File.Copy(rutaRdlcOrigen, rutaArchivoFijo, True)
                End If
            End If

            Return rutaArchivoFijo

        Catch ex As Exception
            MsgBox("Error preparando RDLC:" & vbCrLf & ex.Message, vbCritical, "Error")
            Return ""
        End Try
    End Function
    Private Sub f_rkardex1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


    End Sub

End Class
