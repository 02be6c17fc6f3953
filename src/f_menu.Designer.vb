<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_menu
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DTEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EMIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdministradorDeDTEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dconsulta As System.Windows.Forms.DataGridView
    Friend WithEvents CajaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents bproductos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdministradorDeCajasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IngresoDeGastosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dactualizarproductos As System.Windows.Forms.DataGridView
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConsultaDeProductosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrasladosDeProductosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents breportes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tsucursal As DevComponents.DotNetBar.LabelX
    Friend WithEvents bcuentas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents trol As DevComponents.DotNetBar.LabelX
    Friend WithEvents tusuario As DevComponents.DotNetBar.LabelX
    Friend WithEvents tnombrecomercial As DevComponents.DotNetBar.LabelX
    Friend WithEvents AbonosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.abonosTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdoperacionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipodocumentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClienteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalapagarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendedorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CajaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EstadoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.productosTableAdapter
    Friend WithEvents bbuscar As System.Windows.Forms.Button
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tbuscar As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bversaldosnegativos As System.Windows.Forms.LinkLabel
    Friend WithEvents bactualizarexistencias As System.Windows.Forms.LinkLabel
    Friend WithEvents plogo As System.Windows.Forms.PictureBox
    Friend WithEvents ConfiguracionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsuariosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorreoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DatosGeneralesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacturacionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timagenproducto As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tdescripciondelproducto As System.Windows.Forms.RichTextBox
    Friend WithEvents CotizacionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmostrar As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents lcotizacion As DevComponents.DotNetBar.LabelX
    Friend WithEvents gcotizacion As System.Windows.Forms.GroupBox
    Friend WithEvents bvercotizacion As System.Windows.Forms.Button
    Friend WithEvents tlinea As System.Windows.Forms.ComboBox
    Friend WithEvents bbuscarlineas As System.Windows.Forms.Button
    Friend WithEvents bautordelsistema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents gactualizarexistencias As System.Windows.Forms.GroupBox
    Friend WithEvents bactualizar As System.Windows.Forms.Button
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcodigoestablecimiento As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tpuntodeventa As DevComponents.DotNetBar.LabelX
    Friend WithEvents bordenes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bcerrarcesion As System.Windows.Forms.LinkLabel
    Friend WithEvents IdDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescripcionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UmcodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LineaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProveedorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltimacompraDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltimacompracountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents E1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents E2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents E3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents E4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents E5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents e6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents e7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents e8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents e9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents e10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kardex As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ver As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents agregar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents dsucursales As System.Windows.Forms.DataGridView
    Friend WithEvents CorrelativosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Public servidor As String
    Public puerto As String
    Public correo As String
    Public contrasena As String
    Public asunto As String
    Public cuerpo As String
    Public destinatario As String
    Public idcliente As Integer
    Private data As New conexion
    Public fechainicio As Date = CDate("1/1/2024")
    Public desde As Integer
    Public hasta As Integer
    Public restablecertipodte As String
    Public tipodecotizacion As String
    Public preguntarsiquieroimprimirtkdte As String
    Public pos58 As String
    Public ticketrapido As String
    Public actualizarexistenciasautomatico As String
    Public imprimircodigoendte As String
    Public costopromedio As String
    Public modorestaurante As String
    Public suc_alias As String
    Public suc_direccion As String
    Public suc_telefono As String
    Public atributo_producto As String
    Public rutadondeseabrelaaplicacion As String = Application.StartupPath
    Public valor_propina As Single
    Public conf_1 As String
    Public ambiente As String
    Public token As String
    Public clave_publica As String
    Public clave_privada As String
    Public clave_api As String
    Public emisor_legal As String
    Public pieticket As String
    Public dte_selloderecibido As String
    Public respuestamh As String
    Public fechayhora As String
    Public fechaurl As String
    Public emisor_establecimientocodigo As String
    Public emisor_direccion As String
    Public emisor_nombrecomercial As String
    Public emisor_dui As String
    Public emisor_nit As String
    Public emisor_nrc As String
    Public emisor_telefono As String
    Public emisor_activadad_codigo As String
    Public emisor_actividad As String
    Public emisor_tipoestablecimiento_codigo As String
    Public emisor_departamento_codigo As String
    Public emisor_departamento As String
    Public emisor_municipio_codigo As String
    Public emisor_municipio As String
    Public emisor_correo As String

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
