Partial Public Class f_menu
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f_menu))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.bproductos = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultaDeProductosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrasladosDeProductosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DTEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EMIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministradorDeDTEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CotizacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bcuentas = New System.Windows.Forms.ToolStripMenuItem()
        Me.CajaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministradorDeCajasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IngresoDeGastosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.breportes = New System.Windows.Forms.ToolStripMenuItem()
        Me.bordenes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfiguracionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsuariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CorreoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatosGeneralesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bautordelsistema = New System.Windows.Forms.ToolStripMenuItem()
        Me.CorrelativosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dconsulta = New System.Windows.Forms.DataGridView()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.dactualizarproductos = New System.Windows.Forms.DataGridView()
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tpuntodeventa = New DevComponents.DotNetBar.LabelX()
        Me.tcodigoestablecimiento = New DevComponents.DotNetBar.LabelX()
        Me.trol = New DevComponents.DotNetBar.LabelX()
        Me.tusuario = New DevComponents.DotNetBar.LabelX()
        Me.tsucursal = New DevComponents.DotNetBar.LabelX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tnombrecomercial = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdoperacionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipodocumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalapagarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendedorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CajaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EstadoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescripcionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UmcodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LineaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProveedorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltimacompraDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltimacompracountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.E1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.E2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.E3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.E4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.E5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.e6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.e7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.e8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.e9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.e10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kardex = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ver = New System.Windows.Forms.DataGridViewImageColumn()
        Me.agregar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tbuscar = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.bversaldosnegativos = New System.Windows.Forms.LinkLabel()
        Me.bactualizarexistencias = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tmostrar = New System.Windows.Forms.CheckBox()
        Me.timagenproducto = New System.Windows.Forms.PictureBox()
        Me.tdescripciondelproducto = New System.Windows.Forms.RichTextBox()
        Me.lcotizacion = New DevComponents.DotNetBar.LabelX()
        Me.gcotizacion = New System.Windows.Forms.GroupBox()
        Me.bvercotizacion = New System.Windows.Forms.Button()
        Me.tlinea = New System.Windows.Forms.ComboBox()
        Me.gactualizarexistencias = New System.Windows.Forms.GroupBox()
        Me.bactualizar = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.bbuscar = New System.Windows.Forms.Button()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bbuscarlineas = New System.Windows.Forms.Button()
        Me.plogo = New System.Windows.Forms.PictureBox()
        Me.AbonosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.abonosTableAdapter()
        Me.ProductosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.productosTableAdapter()
        Me.bcerrarcesion = New System.Windows.Forms.LinkLabel()
        Me.dsucursales = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.dconsulta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dactualizarproductos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.timagenproducto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcotizacion.SuspendLayout()
        Me.gactualizarexistencias.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.plogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsucursales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bproductos, Me.DTEToolStripMenuItem, Me.bcuentas, Me.CajaToolStripMenuItem, Me.ToolStripMenuItem2, Me.breportes, Me.bordenes, Me.ConfiguracionToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1128, 58)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'bproductos
        '
        Me.bproductos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConsultaDeProductosToolStripMenuItem, Me.TrasladosDeProductosToolStripMenuItem})
        Me.bproductos.ForeColor = System.Drawing.Color.Black
        Me.bproductos.Image = My.Resources.Resources.productos50
        Me.bproductos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bproductos.Name = "bproductos"
        Me.bproductos.Size = New System.Drawing.Size(136, 54)
        Me.bproductos.Text = "Productos ▼"
        '
        'ConsultaDeProductosToolStripMenuItem
        '
        Me.ConsultaDeProductosToolStripMenuItem.Name = "ConsultaDeProductosToolStripMenuItem"
        Me.ConsultaDeProductosToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.ConsultaDeProductosToolStripMenuItem.Text = "Consulta de Productos"
        '
        'TrasladosDeProductosToolStripMenuItem
        '
        Me.TrasladosDeProductosToolStripMenuItem.Name = "TrasladosDeProductosToolStripMenuItem"
        Me.TrasladosDeProductosToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.TrasladosDeProductosToolStripMenuItem.Text = "Traslados && Ajustes de Inventario"
        '
        'DTEToolStripMenuItem
        '
        Me.DTEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EMIToolStripMenuItem, Me.AdministradorDeDTEToolStripMenuItem, Me.CotizacionesToolStripMenuItem})
        Me.DTEToolStripMenuItem.Image = My.Resources.Resources.facturacion50
        Me.DTEToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DTEToolStripMenuItem.Name = "DTEToolStripMenuItem"
        Me.DTEToolStripMenuItem.Size = New System.Drawing.Size(102, 54)
        Me.DTEToolStripMenuItem.Text = "DTE ▼"
        '
        'EMIToolStripMenuItem
        '
        Me.EMIToolStripMenuItem.Name = "EMIToolStripMenuItem"
        Me.EMIToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.EMIToolStripMenuItem.Text = "Emisor de DTE"
        '
        'AdministradorDeDTEToolStripMenuItem
        '
        Me.AdministradorDeDTEToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AdministradorDeDTEToolStripMenuItem.Name = "AdministradorDeDTEToolStripMenuItem"
        Me.AdministradorDeDTEToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AdministradorDeDTEToolStripMenuItem.Text = "Administrador de DTE"
        '
        'CotizacionesToolStripMenuItem
        '
        Me.CotizacionesToolStripMenuItem.Name = "CotizacionesToolStripMenuItem"
        Me.CotizacionesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.CotizacionesToolStripMenuItem.Text = "Cotizaciones"
        '
        'bcuentas
        '
        Me.bcuentas.Image = My.Resources.Resources.dinero_reembolso_50
        Me.bcuentas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bcuentas.Name = "bcuentas"
        Me.bcuentas.Size = New System.Drawing.Size(130, 54)
        Me.bcuentas.Text = "CXC && CXP"
        '
        'CajaToolStripMenuItem
        '
        Me.CajaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdministradorDeCajasToolStripMenuItem, Me.IngresoDeGastosToolStripMenuItem})
        Me.CajaToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.CajaToolStripMenuItem.Image = My.Resources.Resources.caja_50
        Me.CajaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CajaToolStripMenuItem.Name = "CajaToolStripMenuItem"
        Me.CajaToolStripMenuItem.Size = New System.Drawing.Size(105, 54)
        Me.CajaToolStripMenuItem.Text = "Caja ▼"
        '
        'AdministradorDeCajasToolStripMenuItem
        '
        Me.AdministradorDeCajasToolStripMenuItem.Name = "AdministradorDeCajasToolStripMenuItem"
        Me.AdministradorDeCajasToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.AdministradorDeCajasToolStripMenuItem.Text = "Administrador de Cajas"
        '
        'IngresoDeGastosToolStripMenuItem
        '
        Me.IngresoDeGastosToolStripMenuItem.Name = "IngresoDeGastosToolStripMenuItem"
        Me.IngresoDeGastosToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.IngresoDeGastosToolStripMenuItem.Text = "Ingreso de Gastos"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.vendedores50
        Me.ToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(162, 54)
        Me.ToolStripMenuItem2.Text = "Registro Humano"
        '
        'breportes
        '
        Me.breportes.Image = My.Resources.Resources.reportes50
        Me.breportes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.breportes.Name = "breportes"
        Me.breportes.Size = New System.Drawing.Size(115, 54)
        Me.breportes.Text = "Reportes"
        '
        'bordenes
        '
        Me.bordenes.Image = My.Resources.Resources.productos50
        Me.bordenes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bordenes.Name = "bordenes"
        Me.bordenes.Size = New System.Drawing.Size(113, 54)
        Me.bordenes.Text = "Ordenes"
        '
        'ConfiguracionToolStripMenuItem
        '
        Me.ConfiguracionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsuariosToolStripMenuItem, Me.CorreoToolStripMenuItem, Me.DatosGeneralesToolStripMenuItem, Me.FacturacionToolStripMenuItem, Me.bautordelsistema, Me.CorrelativosToolStripMenuItem})
        Me.ConfiguracionToolStripMenuItem.Image = My.Resources.Resources.configuracion_50
        Me.ConfiguracionToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ConfiguracionToolStripMenuItem.Name = "ConfiguracionToolStripMenuItem"
        Me.ConfiguracionToolStripMenuItem.Size = New System.Drawing.Size(145, 54)
        Me.ConfiguracionToolStripMenuItem.Text = "Configuracion"
        '
        'UsuariosToolStripMenuItem
        '
        Me.UsuariosToolStripMenuItem.Image = My.Resources.Resources.usuarios50
        Me.UsuariosToolStripMenuItem.Name = "UsuariosToolStripMenuItem"
        Me.UsuariosToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.UsuariosToolStripMenuItem.Text = "Usuarios"
        '
        'CorreoToolStripMenuItem
        '
        Me.CorreoToolStripMenuItem.Image = My.Resources.Resources.correos_50
        Me.CorreoToolStripMenuItem.Name = "CorreoToolStripMenuItem"
        Me.CorreoToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.CorreoToolStripMenuItem.Text = "Correo"
        '
        'DatosGeneralesToolStripMenuItem
        '
        Me.DatosGeneralesToolStripMenuItem.Image = My.Resources.Resources.catalogo23
        Me.DatosGeneralesToolStripMenuItem.Name = "DatosGeneralesToolStripMenuItem"
        Me.DatosGeneralesToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.DatosGeneralesToolStripMenuItem.Text = "Datos Generales"
        '
        'FacturacionToolStripMenuItem
        '
        Me.FacturacionToolStripMenuItem.Image = My.Resources.Resources.configuracion_save70
        Me.FacturacionToolStripMenuItem.Name = "FacturacionToolStripMenuItem"
        Me.FacturacionToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.FacturacionToolStripMenuItem.Text = "Configuracion General"
        '
        'bautordelsistema
        '
        Me.bautordelsistema.Image = My.Resources.Resources.vendedores50
        Me.bautordelsistema.Name = "bautordelsistema"
        Me.bautordelsistema.Size = New System.Drawing.Size(193, 22)
        Me.bautordelsistema.Text = "Autor del Sistema"
        '
        'CorrelativosToolStripMenuItem
        '
        Me.CorrelativosToolStripMenuItem.Name = "CorrelativosToolStripMenuItem"
        Me.CorrelativosToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.CorrelativosToolStripMenuItem.Text = "Correlativos"
        '
        'dconsulta
        '
        Me.dconsulta.AllowUserToAddRows = False
        Me.dconsulta.AllowUserToDeleteRows = False
        Me.dconsulta.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dconsulta.Location = New System.Drawing.Point(1042, 12)
        Me.dconsulta.Name = "dconsulta"
        Me.dconsulta.ReadOnly = True
        Me.dconsulta.Size = New System.Drawing.Size(162, 46)
        Me.dconsulta.TabIndex = 1
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1128, 603)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.Info
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 10
        Me.LineShape1.X2 = 1341
        Me.LineShape1.Y1 = 61
        Me.LineShape1.Y2 = 61
        '
        'dactualizarproductos
        '
        Me.dactualizarproductos.AllowUserToAddRows = False
        Me.dactualizarproductos.AllowUserToDeleteRows = False
        Me.dactualizarproductos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dactualizarproductos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dactualizarproductos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codigo})
        Me.dactualizarproductos.Enabled = False
        Me.dactualizarproductos.Location = New System.Drawing.Point(928, 12)
        Me.dactualizarproductos.Name = "dactualizarproductos"
        Me.dactualizarproductos.ReadOnly = True
        Me.dactualizarproductos.Size = New System.Drawing.Size(100, 44)
        Me.dactualizarproductos.TabIndex = 3
        '
        'codigo
        '
        Me.codigo.HeaderText = "codigo"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.LabelX8)
        Me.GroupBox1.Controls.Add(Me.LabelX7)
        Me.GroupBox1.Controls.Add(Me.LabelX3)
        Me.GroupBox1.Controls.Add(Me.LabelX2)
        Me.GroupBox1.Controls.Add(Me.LabelX1)
        Me.GroupBox1.Controls.Add(Me.tpuntodeventa)
        Me.GroupBox1.Controls.Add(Me.tcodigoestablecimiento)
        Me.GroupBox1.Controls.Add(Me.trol)
        Me.GroupBox1.Controls.Add(Me.tusuario)
        Me.GroupBox1.Controls.Add(Me.tsucursal)
        Me.GroupBox1.Location = New System.Drawing.Point(870, 424)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 105)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos del Usuario"
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(5, 72)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(120, 15)
        Me.LabelX8.TabIndex = 5
        Me.LabelX8.Text = "PUNTO DE VENTA : "
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(6, 59)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(120, 15)
        Me.LabelX7.TabIndex = 5
        Me.LabelX7.Text = "ESTABLECIMIENTO :"
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(6, 46)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(72, 15)
        Me.LabelX3.TabIndex = 5
        Me.LabelX3.Text = "ROL :"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(6, 33)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(72, 15)
        Me.LabelX2.TabIndex = 5
        Me.LabelX2.Text = "USUARIO :"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(6, 19)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(72, 15)
        Me.LabelX1.TabIndex = 5
        Me.LabelX1.Text = "SUCURSAL :"
        '
        'tpuntodeventa
        '
        Me.tpuntodeventa.BackgroundStyle.Class = ""
        Me.tpuntodeventa.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tpuntodeventa.Location = New System.Drawing.Point(97, 72)
        Me.tpuntodeventa.Name = "tpuntodeventa"
        Me.tpuntodeventa.Size = New System.Drawing.Size(140, 15)
        Me.tpuntodeventa.TabIndex = 5
        Me.tpuntodeventa.Text = "MXXX"
        Me.tpuntodeventa.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tcodigoestablecimiento
        '
        Me.tcodigoestablecimiento.BackgroundStyle.Class = ""
        Me.tcodigoestablecimiento.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigoestablecimiento.Location = New System.Drawing.Point(98, 59)
        Me.tcodigoestablecimiento.Name = "tcodigoestablecimiento"
        Me.tcodigoestablecimiento.Size = New System.Drawing.Size(140, 15)
        Me.tcodigoestablecimiento.TabIndex = 5
        Me.tcodigoestablecimiento.Text = "MXXX"
        Me.tcodigoestablecimiento.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'trol
        '
        Me.trol.BackgroundStyle.Class = ""
        Me.trol.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.trol.Location = New System.Drawing.Point(98, 46)
        Me.trol.Name = "trol"
        Me.trol.Size = New System.Drawing.Size(140, 15)
        Me.trol.TabIndex = 5
        Me.trol.Text = "SUC1"
        Me.trol.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tusuario
        '
        Me.tusuario.BackgroundStyle.Class = ""
        Me.tusuario.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tusuario.Location = New System.Drawing.Point(98, 33)
        Me.tusuario.Name = "tusuario"
        Me.tusuario.Size = New System.Drawing.Size(140, 15)
        Me.tusuario.TabIndex = 5
        Me.tusuario.Text = "SUC1"
        Me.tusuario.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tsucursal
        '
        Me.tsucursal.BackgroundStyle.Class = ""
        Me.tsucursal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tsucursal.Location = New System.Drawing.Point(98, 19)
        Me.tsucursal.Name = "tsucursal"
        Me.tsucursal.Size = New System.Drawing.Size(140, 15)
        Me.tsucursal.TabIndex = 5
        Me.tsucursal.Text = "SUC1"
        Me.tsucursal.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkMagenta
        Me.Panel1.Controls.Add(Me.tnombrecomercial)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 535)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1128, 68)
        Me.Panel1.TabIndex = 6
        '
        'tnombrecomercial
        '
        Me.tnombrecomercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tnombrecomercial.BackgroundStyle.Class = ""
        Me.tnombrecomercial.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnombrecomercial.Font = New System.Drawing.Font("Segoe UI Semilight", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnombrecomercial.ForeColor = System.Drawing.Color.White
        Me.tnombrecomercial.Location = New System.Drawing.Point(352, 8)
        Me.tnombrecomercial.Name = "tnombrecomercial"
        Me.tnombrecomercial.Size = New System.Drawing.Size(764, 48)
        Me.tnombrecomercial.TabIndex = 7
        Me.tnombrecomercial.Text = "0"
        Me.tnombrecomercial.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = My.Resources.Resources.logosinfondoprodte
        Me.PictureBox1.Location = New System.Drawing.Point(7, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(146, 55)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'FechaDataGridViewTextBoxColumn
        '
        Me.FechaDataGridViewTextBoxColumn.DataPropertyName = "fecha"
        Me.FechaDataGridViewTextBoxColumn.HeaderText = "FECHA"
        Me.FechaDataGridViewTextBoxColumn.Name = "FechaDataGridViewTextBoxColumn"
        '
        'IdoperacionDataGridViewTextBoxColumn
        '
        Me.IdoperacionDataGridViewTextBoxColumn.DataPropertyName = "idoperacion"
        Me.IdoperacionDataGridViewTextBoxColumn.HeaderText = "iDOp."
        Me.IdoperacionDataGridViewTextBoxColumn.Name = "IdoperacionDataGridViewTextBoxColumn"
        Me.IdoperacionDataGridViewTextBoxColumn.Width = 50
        '
        'TipodocumentoDataGridViewTextBoxColumn
        '
        Me.TipodocumentoDataGridViewTextBoxColumn.DataPropertyName = "tipodocumento"
        Me.TipodocumentoDataGridViewTextBoxColumn.HeaderText = "TIPO DE DOC."
        Me.TipodocumentoDataGridViewTextBoxColumn.Name = "TipodocumentoDataGridViewTextBoxColumn"
        '
        'ClienteDataGridViewTextBoxColumn
        '
        Me.ClienteDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ClienteDataGridViewTextBoxColumn.DataPropertyName = "cliente"
        Me.ClienteDataGridViewTextBoxColumn.HeaderText = "NOMBRE/DESCRIPCION"
        Me.ClienteDataGridViewTextBoxColumn.Name = "ClienteDataGridViewTextBoxColumn"
        '
        'TotalapagarDataGridViewTextBoxColumn
        '
        Me.TotalapagarDataGridViewTextBoxColumn.DataPropertyName = "totalapagar"
        DataGridViewCellStyle1.Format = "N2"
        Me.TotalapagarDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.TotalapagarDataGridViewTextBoxColumn.HeaderText = "TOTAL"
        Me.TotalapagarDataGridViewTextBoxColumn.Name = "TotalapagarDataGridViewTextBoxColumn"
        '
        'VendedorDataGridViewTextBoxColumn
        '
        Me.VendedorDataGridViewTextBoxColumn.DataPropertyName = "vendedor"
        Me.VendedorDataGridViewTextBoxColumn.HeaderText = "VENDEDOR"
        Me.VendedorDataGridViewTextBoxColumn.Name = "VendedorDataGridViewTextBoxColumn"
        '
        'CajaDataGridViewTextBoxColumn
        '
        Me.CajaDataGridViewTextBoxColumn.DataPropertyName = "caja"
        Me.CajaDataGridViewTextBoxColumn.HeaderText = "CAJA"
        Me.CajaDataGridViewTextBoxColumn.Name = "CajaDataGridViewTextBoxColumn"
        Me.CajaDataGridViewTextBoxColumn.Width = 80
        '
        'EstadoDataGridViewTextBoxColumn
        '
        Me.EstadoDataGridViewTextBoxColumn.DataPropertyName = "estado"
        Me.EstadoDataGridViewTextBoxColumn.HeaderText = "ESTADO"
        Me.EstadoDataGridViewTextBoxColumn.Name = "EstadoDataGridViewTextBoxColumn"
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.ddatos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ddatos.AutoGenerateColumns = False
        Me.ddatos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ddatos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ddatos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.ddatos.ColumnHeadersHeight = 35
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.CodigoDataGridViewTextBoxColumn, Me.DescripcionDataGridViewTextBoxColumn, Me.UmDataGridViewTextBoxColumn, Me.UmcodigoDataGridViewTextBoxColumn, Me.LineaDataGridViewTextBoxColumn, Me.ProveedorDataGridViewTextBoxColumn, Me.UltimacompraDataGridViewTextBoxColumn, Me.UltimacompracountDataGridViewTextBoxColumn, Me.CostoDataGridViewTextBoxColumn, Me.P1DataGridViewTextBoxColumn, Me.P2DataGridViewTextBoxColumn, Me.P3DataGridViewTextBoxColumn, Me.SaldoiDataGridViewTextBoxColumn, Me.E1DataGridViewTextBoxColumn, Me.E2DataGridViewTextBoxColumn, Me.E3DataGridViewTextBoxColumn, Me.E4DataGridViewTextBoxColumn, Me.E5DataGridViewTextBoxColumn, Me.e6, Me.e7, Me.e8, Me.e9, Me.e10, Me.kardex, Me.ver, Me.agregar})
        Me.ddatos.DataSource = Me.ProductosBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Lime
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle2
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(10, 174)
        Me.ddatos.Name = "ddatos"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 23
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(854, 355)
        Me.ddatos.TabIndex = 12
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCellsExceptHeader
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.Visible = False
        Me.IdDataGridViewTextBoxColumn1.Width = 5
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "CODIGO"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        '
        'DescripcionDataGridViewTextBoxColumn
        '
        Me.DescripcionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DescripcionDataGridViewTextBoxColumn.DataPropertyName = "descripcion"
        Me.DescripcionDataGridViewTextBoxColumn.HeaderText = "DESCRIPCION"
        Me.DescripcionDataGridViewTextBoxColumn.Name = "DescripcionDataGridViewTextBoxColumn"
        '
        'UmDataGridViewTextBoxColumn
        '
        Me.UmDataGridViewTextBoxColumn.DataPropertyName = "um"
        Me.UmDataGridViewTextBoxColumn.HeaderText = "um"
        Me.UmDataGridViewTextBoxColumn.Name = "UmDataGridViewTextBoxColumn"
        Me.UmDataGridViewTextBoxColumn.Visible = False
        '
        'UmcodigoDataGridViewTextBoxColumn
        '
        Me.UmcodigoDataGridViewTextBoxColumn.DataPropertyName = "um_codigo"
        Me.UmcodigoDataGridViewTextBoxColumn.HeaderText = "um_codigo"
        Me.UmcodigoDataGridViewTextBoxColumn.Name = "UmcodigoDataGridViewTextBoxColumn"
        Me.UmcodigoDataGridViewTextBoxColumn.Visible = False
        '
        'LineaDataGridViewTextBoxColumn
        '
        Me.LineaDataGridViewTextBoxColumn.DataPropertyName = "linea"
        Me.LineaDataGridViewTextBoxColumn.HeaderText = "LINEA"
        Me.LineaDataGridViewTextBoxColumn.Name = "LineaDataGridViewTextBoxColumn"
        '
        'ProveedorDataGridViewTextBoxColumn
        '
        Me.ProveedorDataGridViewTextBoxColumn.DataPropertyName = "proveedor"
        Me.ProveedorDataGridViewTextBoxColumn.HeaderText = "proveedor"
        Me.ProveedorDataGridViewTextBoxColumn.Name = "ProveedorDataGridViewTextBoxColumn"
        Me.ProveedorDataGridViewTextBoxColumn.Visible = False
        '
        'UltimacompraDataGridViewTextBoxColumn
        '
        Me.UltimacompraDataGridViewTextBoxColumn.DataPropertyName = "ultimacompra"
        Me.UltimacompraDataGridViewTextBoxColumn.HeaderText = "ULTIMA COMP."
        Me.UltimacompraDataGridViewTextBoxColumn.Name = "UltimacompraDataGridViewTextBoxColumn"
        Me.UltimacompraDataGridViewTextBoxColumn.Visible = False
        '
        'UltimacompracountDataGridViewTextBoxColumn
        '
        Me.UltimacompracountDataGridViewTextBoxColumn.DataPropertyName = "ultimacompra_count"
        Me.UltimacompracountDataGridViewTextBoxColumn.HeaderText = "ultimacompra_count"
        Me.UltimacompracountDataGridViewTextBoxColumn.Name = "UltimacompracountDataGridViewTextBoxColumn"
        Me.UltimacompracountDataGridViewTextBoxColumn.Visible = False
        '
        'CostoDataGridViewTextBoxColumn
        '
        Me.CostoDataGridViewTextBoxColumn.DataPropertyName = "costo"
        DataGridViewCellStyle4.Format = "N2"
        Me.CostoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.CostoDataGridViewTextBoxColumn.HeaderText = "COSTO"
        Me.CostoDataGridViewTextBoxColumn.Name = "CostoDataGridViewTextBoxColumn"
        Me.CostoDataGridViewTextBoxColumn.Visible = False
        Me.CostoDataGridViewTextBoxColumn.Width = 70
        '
        'P1DataGridViewTextBoxColumn
        '
        Me.P1DataGridViewTextBoxColumn.DataPropertyName = "p1"
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Purple
        DataGridViewCellStyle5.Format = "N2"
        Me.P1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.P1DataGridViewTextBoxColumn.HeaderText = "P1"
        Me.P1DataGridViewTextBoxColumn.Name = "P1DataGridViewTextBoxColumn"
        Me.P1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.P1DataGridViewTextBoxColumn.Width = 50
        '
        'P2DataGridViewTextBoxColumn
        '
        Me.P2DataGridViewTextBoxColumn.DataPropertyName = "p2"
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Purple
        DataGridViewCellStyle6.Format = "N2"
        Me.P2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.P2DataGridViewTextBoxColumn.HeaderText = "P2"
        Me.P2DataGridViewTextBoxColumn.Name = "P2DataGridViewTextBoxColumn"
        Me.P2DataGridViewTextBoxColumn.Width = 50
        '
        'P3DataGridViewTextBoxColumn
        '
        Me.P3DataGridViewTextBoxColumn.DataPropertyName = "p3"
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Purple
        DataGridViewCellStyle7.Format = "n2"
        Me.P3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.P3DataGridViewTextBoxColumn.HeaderText = "P3"
        Me.P3DataGridViewTextBoxColumn.Name = "P3DataGridViewTextBoxColumn"
        Me.P3DataGridViewTextBoxColumn.Width = 50
        '
        'SaldoiDataGridViewTextBoxColumn
        '
        Me.SaldoiDataGridViewTextBoxColumn.DataPropertyName = "saldoi"
        Me.SaldoiDataGridViewTextBoxColumn.HeaderText = "saldoi"
        Me.SaldoiDataGridViewTextBoxColumn.Name = "SaldoiDataGridViewTextBoxColumn"
        Me.SaldoiDataGridViewTextBoxColumn.Visible = False
        '
        'E1DataGridViewTextBoxColumn
        '
        Me.E1DataGridViewTextBoxColumn.DataPropertyName = "e1"
        DataGridViewCellStyle8.Format = "N2"
        Me.E1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.E1DataGridViewTextBoxColumn.HeaderText = "SUC1"
        Me.E1DataGridViewTextBoxColumn.Name = "E1DataGridViewTextBoxColumn"
        Me.E1DataGridViewTextBoxColumn.Width = 50
        '
        'E2DataGridViewTextBoxColumn
        '
        Me.E2DataGridViewTextBoxColumn.DataPropertyName = "e2"
        DataGridViewCellStyle10.Format = "N2"
        Me.E2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.E2DataGridViewTextBoxColumn.HeaderText = "SUC2"
        Me.E2DataGridViewTextBoxColumn.Name = "E2DataGridViewTextBoxColumn"
        Me.E2DataGridViewTextBoxColumn.Width = 50
        '
        'E3DataGridViewTextBoxColumn
        '
        Me.E3DataGridViewTextBoxColumn.DataPropertyName = "e3"
        Me.E3DataGridViewTextBoxColumn.HeaderText = "SUC3"
        Me.E3DataGridViewTextBoxColumn.Name = "E3DataGridViewTextBoxColumn"
        Me.E3DataGridViewTextBoxColumn.Width = 50
        '
        'E4DataGridViewTextBoxColumn
        '
        Me.E4DataGridViewTextBoxColumn.DataPropertyName = "e4"
        Me.E4DataGridViewTextBoxColumn.HeaderText = "e4"
        Me.E4DataGridViewTextBoxColumn.Name = "E4DataGridViewTextBoxColumn"
        Me.E4DataGridViewTextBoxColumn.Visible = False
        Me.E4DataGridViewTextBoxColumn.Width = 50
        '
        'E5DataGridViewTextBoxColumn
        '
        Me.E5DataGridViewTextBoxColumn.DataPropertyName = "e5"
        Me.E5DataGridViewTextBoxColumn.HeaderText = "e5"
        Me.E5DataGridViewTextBoxColumn.Name = "E5DataGridViewTextBoxColumn"
        Me.E5DataGridViewTextBoxColumn.Visible = False
        Me.E5DataGridViewTextBoxColumn.Width = 50
        '
        'e6
        '
        Me.e6.DataPropertyName = "e6"
        Me.e6.HeaderText = "e6"
        Me.e6.Name = "e6"
        Me.e6.Width = 50
        '
        'e7
        '
        Me.e7.DataPropertyName = "e7"
        Me.e7.HeaderText = "e7"
        Me.e7.Name = "e7"
        Me.e7.Width = 50
        '
        'e8
        '
        Me.e8.DataPropertyName = "e8"
        Me.e8.HeaderText = "e8"
        Me.e8.Name = "e8"
        Me.e8.Width = 50
        '
        'e9
        '
        Me.e9.DataPropertyName = "e9"
        Me.e9.HeaderText = "e9"
        Me.e9.Name = "e9"
        Me.e9.Width = 50
        '
        'e10
        '
        Me.e10.DataPropertyName = "e10"
        Me.e10.HeaderText = "e10"
        Me.e10.Name = "e10"
        Me.e10.Width = 50
        '
        'kardex
        '
        Me.kardex.HeaderText = "KARDX"
        Me.kardex.Image = My.Resources.Resources.kardex25
        Me.kardex.Name = "kardex"
        Me.kardex.Width = 35
        '
        'ver
        '
        Me.ver.HeaderText = "VER"
        Me.ver.Image = My.Resources.Resources.ver_25
        Me.ver.Name = "ver"
        Me.ver.Width = 35
        '
        'agregar
        '
        Me.agregar.HeaderText = "COT. +"
        Me.agregar.Image = My.Resources.Resources.adcompra_25
        Me.agregar.Name = "agregar"
        Me.agregar.Width = 35
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "productos"
        Me.ProductosBindingSource.DataSource = Me.DteproDataSet
        '
        'DteproDataSet
        '
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(18, 144)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(90, 20)
        Me.LabelX4.TabIndex = 78
        Me.LabelX4.Text = "DESCRIPCION"
        '
        'tbuscar
        '
        Me.tbuscar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbuscar.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tbuscar.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tbuscar.Border.Class = "RibbonGalleryContainer"
        Me.tbuscar.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbuscar.Border.PaddingLeft = 135
        Me.tbuscar.Border.PaddingRight = 35
        Me.tbuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tbuscar.ForeColor = System.Drawing.Color.Black
        Me.tbuscar.Location = New System.Drawing.Point(10, 142)
        Me.tbuscar.Name = "tbuscar"
        Me.tbuscar.Size = New System.Drawing.Size(854, 26)
        Me.tbuscar.TabIndex = 77
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(10, 68)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(256, 51)
        Me.LabelX5.TabIndex = 80
        Me.LabelX5.Text = "Productos"
        '
        'bversaldosnegativos
        '
        Me.bversaldosnegativos.AutoSize = True
        Me.bversaldosnegativos.LinkColor = System.Drawing.Color.Crimson
        Me.bversaldosnegativos.Location = New System.Drawing.Point(15, 122)
        Me.bversaldosnegativos.Name = "bversaldosnegativos"
        Me.bversaldosnegativos.Size = New System.Drawing.Size(70, 13)
        Me.bversaldosnegativos.TabIndex = 81
        Me.bversaldosnegativos.TabStop = True
        Me.bversaldosnegativos.Text = "Ver Saldos (-)"
        '
        'bactualizarexistencias
        '
        Me.bactualizarexistencias.AutoSize = True
        Me.bactualizarexistencias.LinkColor = System.Drawing.Color.DarkGreen
        Me.bactualizarexistencias.Location = New System.Drawing.Point(91, 122)
        Me.bactualizarexistencias.Name = "bactualizarexistencias"
        Me.bactualizarexistencias.Size = New System.Drawing.Size(108, 13)
        Me.bactualizarexistencias.TabIndex = 81
        Me.bactualizarexistencias.TabStop = True
        Me.bactualizarexistencias.Text = "Actualizar existencias"
        Me.bactualizarexistencias.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.tmostrar)
        Me.GroupBox2.Controls.Add(Me.timagenproducto)
        Me.GroupBox2.Controls.Add(Me.tdescripciondelproducto)
        Me.GroupBox2.Location = New System.Drawing.Point(870, 174)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(248, 244)
        Me.GroupBox2.TabIndex = 84
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Detalle del Producto"
        '
        'tmostrar
        '
        Me.tmostrar.AutoSize = True
        Me.tmostrar.ForeColor = System.Drawing.Color.DarkCyan
        Me.tmostrar.Location = New System.Drawing.Point(10, 23)
        Me.tmostrar.Name = "tmostrar"
        Me.tmostrar.Size = New System.Drawing.Size(227, 17)
        Me.tmostrar.TabIndex = 86
        Me.tmostrar.Text = "Mostrar automaticamente al cambiar de fila"
        Me.tmostrar.UseVisualStyleBackColor = True
        '
        'timagenproducto
        '
        Me.timagenproducto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.timagenproducto.Location = New System.Drawing.Point(10, 130)
        Me.timagenproducto.Name = "timagenproducto"
        Me.timagenproducto.Size = New System.Drawing.Size(232, 102)
        Me.timagenproducto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.timagenproducto.TabIndex = 83
        Me.timagenproducto.TabStop = False
        '
        'tdescripciondelproducto
        '
        Me.tdescripciondelproducto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tdescripciondelproducto.BackColor = System.Drawing.SystemColors.Control
        Me.tdescripciondelproducto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tdescripciondelproducto.Location = New System.Drawing.Point(10, 46)
        Me.tdescripciondelproducto.Name = "tdescripciondelproducto"
        Me.tdescripciondelproducto.Size = New System.Drawing.Size(232, 78)
        Me.tdescripciondelproducto.TabIndex = 85
        Me.tdescripciondelproducto.Text = ""
        '
        'lcotizacion
        '
        Me.lcotizacion.BackColor = System.Drawing.Color.DimGray
        Me.lcotizacion.BackgroundStyle.Class = ""
        Me.lcotizacion.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lcotizacion.BackgroundStyle.PaddingLeft = 15
        Me.lcotizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcotizacion.ForeColor = System.Drawing.Color.White
        Me.lcotizacion.Location = New System.Drawing.Point(6, 19)
        Me.lcotizacion.Name = "lcotizacion"
        Me.lcotizacion.Size = New System.Drawing.Size(186, 68)
        Me.lcotizacion.TabIndex = 85
        Me.lcotizacion.Text = "LabelX6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "asdsa"
        '
        'gcotizacion
        '
        Me.gcotizacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcotizacion.BackColor = System.Drawing.Color.DimGray
        Me.gcotizacion.Controls.Add(Me.bvercotizacion)
        Me.gcotizacion.Controls.Add(Me.lcotizacion)
        Me.gcotizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcotizacion.ForeColor = System.Drawing.Color.DarkOrange
        Me.gcotizacion.Location = New System.Drawing.Point(-2, 478)
        Me.gcotizacion.Name = "gcotizacion"
        Me.gcotizacion.Size = New System.Drawing.Size(258, 99)
        Me.gcotizacion.TabIndex = 86
        Me.gcotizacion.TabStop = False
        Me.gcotizacion.Text = "Notificacion"
        '
        'bvercotizacion
        '
        Me.bvercotizacion.BackColor = System.Drawing.Color.DimGray
        Me.bvercotizacion.FlatAppearance.BorderSize = 0
        Me.bvercotizacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bvercotizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bvercotizacion.Image = My.Resources.Resources.ver_25
        Me.bvercotizacion.Location = New System.Drawing.Point(202, 23)
        Me.bvercotizacion.Name = "bvercotizacion"
        Me.bvercotizacion.Size = New System.Drawing.Size(40, 64)
        Me.bvercotizacion.TabIndex = 86
        Me.bvercotizacion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bvercotizacion.UseVisualStyleBackColor = False
        '
        'tlinea
        '
        Me.tlinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlinea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tlinea.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tlinea.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tlinea.FormattingEnabled = True
        Me.tlinea.Location = New System.Drawing.Point(870, 143)
        Me.tlinea.Name = "tlinea"
        Me.tlinea.Size = New System.Drawing.Size(248, 24)
        Me.tlinea.TabIndex = 87
        '
        'gactualizarexistencias
        '
        Me.gactualizarexistencias.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gactualizarexistencias.Controls.Add(Me.bactualizar)
        Me.gactualizarexistencias.Controls.Add(Me.PictureBox2)
        Me.gactualizarexistencias.Location = New System.Drawing.Point(35, 220)
        Me.gactualizarexistencias.Name = "gactualizarexistencias"
        Me.gactualizarexistencias.Size = New System.Drawing.Size(191, 64)
        Me.gactualizarexistencias.TabIndex = 90
        Me.gactualizarexistencias.TabStop = False
        Me.gactualizarexistencias.Text = "Actualiza Existencias"
        Me.gactualizarexistencias.Visible = False
        '
        'bactualizar
        '
        Me.bactualizar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bactualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bactualizar.Location = New System.Drawing.Point(61, 17)
        Me.bactualizar.Name = "bactualizar"
        Me.bactualizar.Size = New System.Drawing.Size(123, 41)
        Me.bactualizar.TabIndex = 91
        Me.bactualizar.Text = "Actualizar"
        Me.bactualizar.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.alert100
        Me.PictureBox2.Location = New System.Drawing.Point(5, 13)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 45)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 89
        Me.PictureBox2.TabStop = False
        '
        'bbuscar
        '
        Me.bbuscar.Anchor = (CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles))
        Me.bbuscar.FlatAppearance.BorderSize = 0
        Me.bbuscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscar.Image = My.Resources.Resources.seleccionar_mano_23
        Me.bbuscar.Location = New System.Drawing.Point(833, 143)
        Me.bbuscar.Name = "bbuscar"
        Me.bbuscar.Size = New System.Drawing.Size(26, 23)
        Me.bbuscar.TabIndex = 79
        Me.bbuscar.UseVisualStyleBackColor = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "KARDX"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.kardex25
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 35
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "VER"
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.ver_25
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Width = 35
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.HeaderText = "+"
        Me.DataGridViewImageColumn3.Image = My.Resources.Resources.addcomprar_25
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.ReadOnly = True
        Me.DataGridViewImageColumn3.Width = 35
        '
        'bbuscarlineas
        '
        Me.bbuscarlineas.Anchor = (CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles))
        Me.bbuscarlineas.FlatAppearance.BorderSize = 0
        Me.bbuscarlineas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscarlineas.Image = My.Resources.Resources.seleccionar_mano_23
        Me.bbuscarlineas.Location = New System.Drawing.Point(1089, 143)
        Me.bbuscarlineas.Name = "bbuscarlineas"
        Me.bbuscarlineas.Size = New System.Drawing.Size(26, 23)
        Me.bbuscarlineas.TabIndex = 88
        Me.bbuscarlineas.UseVisualStyleBackColor = True
        Me.bbuscarlineas.Visible = False
        '
        'plogo
        '
        Me.plogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.plogo.Location = New System.Drawing.Point(1011, 3)
        Me.plogo.Name = "plogo"
        Me.plogo.Size = New System.Drawing.Size(114, 55)
        Me.plogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.plogo.TabIndex = 82
        Me.plogo.TabStop = False
        '
        'AbonosTableAdapter
        '
        Me.AbonosTableAdapter.ClearBeforeFill = True
        '
        'ProductosTableAdapter
        '
        Me.ProductosTableAdapter.ClearBeforeFill = True
        '
        'bcerrarcesion
        '
        Me.bcerrarcesion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bcerrarcesion.AutoSize = True
        Me.bcerrarcesion.LinkColor = System.Drawing.Color.Crimson
        Me.bcerrarcesion.Location = New System.Drawing.Point(1045, 67)
        Me.bcerrarcesion.Name = "bcerrarcesion"
        Me.bcerrarcesion.Size = New System.Drawing.Size(68, 13)
        Me.bcerrarcesion.TabIndex = 91
        Me.bcerrarcesion.TabStop = True
        Me.bcerrarcesion.Text = "Cerrar sesión"
        '
        'dsucursales
        '
        Me.dsucursales.AllowUserToAddRows = False
        Me.dsucursales.AllowUserToDeleteRows = False
        Me.dsucursales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dsucursales.Location = New System.Drawing.Point(18, 81)
        Me.dsucursales.Name = "dsucursales"
        Me.dsucursales.ReadOnly = True
        Me.dsucursales.Size = New System.Drawing.Size(101, 29)
        Me.dsucursales.TabIndex = 92
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Image = My.Resources.Resources.atención_25
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(870, 83)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(245, 52)
        Me.Button1.TabIndex = 93
        Me.Button1.Text = "POS Venta"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'f_menu
        '
        Me.AcceptButton = Me.bbuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1128, 603)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.bcerrarcesion)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.bbuscarlineas)
        Me.Controls.Add(Me.tlinea)
        Me.Controls.Add(Me.gcotizacion)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.plogo)
        Me.Controls.Add(Me.bactualizarexistencias)
        Me.Controls.Add(Me.bversaldosnegativos)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.bbuscar)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.tbuscar)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.dconsulta)
        Me.Controls.Add(Me.dactualizarproductos)
        Me.Controls.Add(Me.dsucursales)
        Me.Controls.Add(Me.gactualizarexistencias)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "f_menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Principal"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.dconsulta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dactualizarproductos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.timagenproducto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcotizacion.ResumeLayout(False)
        Me.gactualizarexistencias.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.plogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsucursales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
