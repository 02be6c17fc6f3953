''' <summary>
''' Loads the report's dataset for one cash register and refreshes the viewer, taking the register
''' id, name, branch, date range and mode from f_reportes. The caption of f_reportes.bimprimir
''' selects the mode: that register's own records, or the records of a date range.
''' </summary>
Public Class f_r_caja
    ''' <summary>
    ''' These values are read when the form is created; Load then replaces nombrecaja with the
    ''' filter text.
    ''' </summary>
    Public idcaja As Integer = CInt(f_reportes.idcaja), nombrecaja As String = f_reportes.nombrecaja


    Private Sub f_r_caja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        nombrecaja = f_reportes.tfiltro.Text
        datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        cajaTableAdapter.xidFillBy(Me.dteproDataSet.caja, idcaja)
        print_frecuenciaTableAdapter.Fill(Me.dteproDataSet.print_frecuencia)
        Dim a = f_reportes.bimprimir.Text
        ' If the caption matches neither text, only the general data, register and print frequency
        ' tables are filled before refreshing.
        If a = "Imprimir Caja" Then
            documentosemitidosTableAdapter.xcajaFillBy(Me.dteproDataSet.documentosemitidos, idcaja)
            gastosTableAdapter.xidcajaFillBy(Me.dteproDataSet.gastos, idcaja)

            abonosTableAdapter.xcajaxsucursalFillBy(Me.dteproDataSet.abonos, nombrecaja, f_reportes.tsucursal.Text)

        ElseIf a = "Imprimir Caja x Rango" Then

            documentosemitidosTableAdapter.xcajaxrangoFillBy(Me.dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, nombrecaja)
            gastosTableAdapter.xcajaxrangoFillBy(Me.dteproDataSet.gastos, f_reportes.desde, f_reportes.hasta, idcaja)

            ' Payments of the range and branch; those of other registers are taken out.
            abonosTableAdapter.xrangoysucursalFillBy(Me.dteproDataSet.abonos, f_reportes.desde, f_reportes.hasta, f_reportes.tsucursal.Text)
            ' ToList takes the matching rows first, so removing them does not change the table
            ' while it is being enumerated.
            For Each abono In Me.dteproDataSet.abonos.Where(Function(r) Convert.ToString(r("caja")) <> nombrecaja).ToList()
                Me.dteproDataSet.abonos.RemoveabonosRow(abono)
            Next

        End If
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
