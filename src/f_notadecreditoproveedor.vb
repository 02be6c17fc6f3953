''' <summary>
''' Fills the report's data tables for the operation chosen by the caller, then renders
''' ReportViewer1 from them.
''' </summary>
Public Class f_notadecreditoproveedor
    Public nc_tipodtediferentea As String
    Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Dim data As New conexion
    Public idoperacion As Integer
    Public correo_destino As String
    Public json_enviado As String
    Public json_respuesta As String
    Public json_anulacion As String
    Public numerodecontrol As String
    ''' <summary>
    ''' The caller must set this before the form loads, because every filtered Fill uses it;
    ''' idoperacion is not read here.
    ''' </summary>
    Public idopracion As Integer
    Public llamadodesde As String
    Private Sub f_notadecreditoproveedor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Passed as the second filter for related documents, together with idopracion.
        nc_tipodtediferentea = "Nota  de crédito"

        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Me.documentosemitidosTableAdapter.xidoperacionFillBy(Me.dteproDataSet.documentosemitidos, idopracion)
        Me.kardexTableAdapter.xidoperacionFillBy(Me.dteproDataSet.kardex, idopracion)
        Me.documentosrelacionadosTableAdapter.xidoperacionFillBy(Me.dteproDataSet.documentosrelacionados, idopracion, nc_tipodtediferentea)
        ' Runs after every Fill, so the report renders from the loaded tables.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
