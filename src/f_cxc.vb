''' <summary>
''' Fills the report's dataset with issued documents and payments for receivables or payables, then
''' refreshes the report viewer. Which queries run depends on the caller named in llamadodesde and,
''' from reports, on the filter text in f_reportes. The mode and client id are copied from
''' f_reportes when the form is constructed.
''' </summary>
Public Class f_cxc
    Public tipo As String = f_reportes.modo  'cxc  ó cxp
    Public idcliente As Integer = f_reportes.idcliente
    ''' <summary>
    ''' Must be "reportes" or "otros" before Load; any other value fills no documents or payments.
    ''' </summary>
    Public llamadodesde As String

    Private Sub f_cxc_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)

        Select Case llamadodesde
            Case "reportes"
                Dim filtro As String = f_reportes.tfiltro.Text
                ' For all clients, rows are limited by date range and branch; tipo "CXC" loads
                ' sales documents, any other value loads purchases.
                If filtro = "INCLUIR TODOS" Then
                    If tipo = "CXC" Then
                        Me.documentosemitidosTableAdapter.xventayrangoysucursalFillBy(Me.dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, f_reportes.tsucursal.Text)
                        Me.abonosTableAdapter.xtipoxrangoxsucursalFillBy(Me.dteproDataSet.abonos, tipo, f_reportes.desde, f_reportes.hasta, f_reportes.tsucursal.Text)
                    Else
                        Me.documentosemitidosTableAdapter.xcomprayrangoysucursalFillBy(Me.dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, f_reportes.tsucursal.Text)
                        Me.abonosTableAdapter.xtipoxrangoxsucursalFillBy(Me.dteproDataSet.abonos, tipo, f_reportes.desde, f_reportes.hasta, f_reportes.tsucursal.Text)
                    End If
                Else
                    ' For one client, rows are limited by idcliente and date range, not by branch.
                    If filtro <> "INCLUIR TODOS" Then
                        Me.documentosemitidosTableAdapter.xidclientexrangoFillBy(Me.dteproDataSet.documentosemitidos, idcliente, f_reportes.desde, f_reportes.hasta)
                        Me.abonosTableAdapter.xtipoyidclienteyrangoFillBy(Me.dteproDataSet.abonos, tipo, idcliente, f_reportes.desde, f_reportes.hasta)
                    End If
                End If
            Case "otros"
                ' Here neither dates nor branch limit the rows.
                Me.documentosemitidosTableAdapter.xidclienteFillBy(Me.dteproDataSet.documentosemitidos, idcliente)
                Me.abonosTableAdapter.xtipoyidclienteFillBy(Me.dteproDataSet.abonos, tipo, idcliente)
        End Select
        ' Runs after every fill so the report shows the loaded tables.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
