' Declares a Windows Forms window that builds its controls when constructed and releases its
' component container when disposed. Its grid is given many text columns and several image
' columns, whose cells hold pictures rather than text. Public string and Single fields hold values
' that the form's code or its callers set and read. It also keeps two print documents with event
' handling, one of them labelled as 58.
Imports System.IO 'Para manipulacion de entrada y salida de datos
Imports MessagingToolkit.QRCode.Codec 'libreria para generar y decodificar el QR
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing 'libreria para el manejo de impresoras

Imports Newtonsoft.Json.Linq 'libreria para manejar json con vb
Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_administradordte
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first thing, because the column fields are declared without New and
    ''' stay Nothing until something assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws, so the form's own resources are still released.
        Try
            ' A false disposing flag means the call comes from finalization, where managed objects
            ' must not be touched; components may also be Nothing if no component was ever added
            ' to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each column is a WithEvents field, so Handles clauses can attach to its events; these
    ''' columns show text.
    ''' </summary>
    Friend WithEvents VendedorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CajaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FpefectivoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FpchequeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FpchequerefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FptarjetaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FptarjetarefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FptransferenciaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FptransferenciarefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FpotrosDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FpotrosrefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigogeneracionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumerodecontrolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelloDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModelodefacturacionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipotransmisionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechayhorageneracionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmisorcodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorenletrasDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CondiciondelaoperacionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EstadoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JsonenviadoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JsonrespuestaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JsonanuladoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These two columns are text columns like the ones above, but their fields use short names
    ''' instead of the longer naming pattern.
    ''' </summary>
    Friend WithEvents desde As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents para As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' From here the columns are image columns, so their cells display pictures rather than text.
    ''' </summary>
    Friend WithEvents tk As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents cpdf As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents cjson As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents cenviar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents c_qr As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents edit As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents celiminar As System.Windows.Forms.DataGridViewImageColumn

    ''' <summary>
    ''' This string has no initial value and stays Nothing until it is assigned.
    ''' </summary>
    Public nc_tipodtediferentea As String

    ''' <summary>
    ''' Each form instance creates its own conexion object when the form is created.
    ''' </summary>
    Dim data As New conexion
    ''' <summary>
    ''' This public string starts as Nothing until it is set.
    ''' </summary>
    Public contenidoqr As String

    'imprimir
    Public idoperacion As String

    ''' <summary>
    ''' These public strings also start as Nothing until they are set.
    ''' </summary>
    Public correodestino As String
    Public metodo As String

    ''' <summary>
    ''' Single keeps about seven significant digits, so a total of 1234567.89 is stored as 1234568;
    ''' amounts with more digits lose their cents.
    ''' </summary>
    Public total As Single
    Public totalanulado As Single

#Region "IMPRESIONES DIRECTAS NO PDF"
    'impresiones directas
    Private WithEvents pd As New PrintDocument, pd58 As New PrintDocument
#End Region


End Class
