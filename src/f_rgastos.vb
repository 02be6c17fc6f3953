''' <summary>
''' Prints expenses for a date range or for one cash register, choosing the filter from f_reportes'
''' button caption and its filter text.
''' </summary>
Public Class f_rgastos
    Public caja_nombre As String
    Private Sub f_rgastos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fecha_filtro() As String
        Dim fecha_filtro2 As String = f_reportes.tfiltro.Text.Trim
        ' Text like "12 - Main" yields caja_x_id 12; non-numeric text leaves it 0.
        fecha_filtro = fecha_filtro2.Split("-")
        Dim caja_x_id As Integer = 0
        If fecha_filtro.Length > 0 Then
            Integer.TryParse(fecha_filtro(0).Trim, caja_x_id)
        End If

        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        ' Any other caption leaves the expenses table unfilled.
        Select Case f_reportes.bimprimir.Text
            Case "Imprimir Gastos"
                Me.gastosTableAdapter.xrangodefechasFillBy(Me.dteproDataSet.gastos, f_reportes.desde, f_reportes.hasta)
            Case "Imprimir Gastos x Caja"
                Me.gastosTableAdapter.xidcajaFillBy(Me.dteproDataSet.gastos, caja_x_id.ToString)
        End Select

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
