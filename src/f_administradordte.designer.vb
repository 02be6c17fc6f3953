Partial Class f_administradordte
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gtipodte = New System.Windows.Forms.GroupBox()
        Me.ttipodedocumento = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.thasta = New System.Windows.Forms.DateTimePicker()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tdesde = New System.Windows.Forms.DateTimePicker()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.tanuladas = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tbuscarpersonalizado = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.DocumentosemitidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bdescargarlospdf = New System.Windows.Forms.Button()
        Me.bdescargarlosjoson = New System.Windows.Forms.Button()
        Me.bbuscardte = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btraslados = New DevComponents.DotNetBar.ButtonX()
        Me.bajustes = New DevComponents.DotNetBar.ButtonX()
        Me.bcompra = New DevComponents.DotNetBar.ButtonX()
        Me.bventa = New DevComponents.DotNetBar.ButtonX()
        Me.DocumentosemitidosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.documentosemitidosTableAdapter()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ttotal = New DevComponents.DotNetBar.LabelX()
        Me.ddocumentosemitidos = New System.Windows.Forms.DataGridView()
        Me.dkardex = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechacountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdoperacionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipodocumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipodocumentocodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClienteidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DuiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DireccionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeptoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeptocodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MunicipioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MunicipiocodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CorreoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActividadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActividadcodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CantidaditemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VentasafectasDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VentasexentasDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VentasnosujetsaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IvaretenidoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IvaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RentaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalapagarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VueltoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendedorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CajaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FpefectivoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FpchequeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FpchequerefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FptarjetaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FptarjetarefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FptransferenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FptransferenciarefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FpotrosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FpotrosrefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigogeneracionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumerodecontrolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModelodefacturacionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipotransmisionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechayhorageneracionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmisorcodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorenletrasDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CondiciondelaoperacionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EstadoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JsonenviadoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JsonrespuestaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JsonanuladoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.desde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.para = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tk = New System.Windows.Forms.DataGridViewImageColumn()
        Me.cpdf = New System.Windows.Forms.DataGridViewImageColumn()
        Me.cjson = New System.Windows.Forms.DataGridViewImageColumn()
        Me.cenviar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.c_qr = New System.Windows.Forms.DataGridViewImageColumn()
        Me.edit = New System.Windows.Forms.DataGridViewImageColumn()
        Me.celiminar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.gtipodte.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentosemitidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.ddocumentosemitidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dkardex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'gtipodte
        Me.gtipodte.Controls.Add(Me.ttipodedocumento)
        Me.gtipodte.Location = New System.Drawing.Point(254, 10)
        Me.gtipodte.Name = "gtipodte"
        Me.gtipodte.Size = New System.Drawing.Size(236, 74)
        Me.gtipodte.TabIndex = 42
        Me.gtipodte.TabStop = False
        Me.gtipodte.Text = "TIPO DE DTE"
        'ttipodedocumento
        Me.ttipodedocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ttipodedocumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.ttipodedocumento.FormattingEnabled = True
        Me.ttipodedocumento.Location = New System.Drawing.Point(6, 38)
        Me.ttipodedocumento.Name = "ttipodedocumento"
        Me.ttipodedocumento.Size = New System.Drawing.Size(223, 24)
        Me.ttipodedocumento.TabIndex = 35
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.thasta)
        Me.GroupBox1.Controls.Add(Me.LabelX4)
        Me.GroupBox1.Controls.Add(Me.tdesde)
        Me.GroupBox1.Controls.Add(Me.LabelX2)
        Me.GroupBox1.Location = New System.Drawing.Point(496, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(275, 74)
        Me.GroupBox1.TabIndex = 43
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "RANGO DE CONSULTA"
        'thasta
        Me.thasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.thasta.Location = New System.Drawing.Point(138, 38)
        Me.thasta.Name = "thasta"
        Me.thasta.Size = New System.Drawing.Size(127, 24)
        Me.thasta.TabIndex = 39
        'LabelX4
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(145, 17)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(120, 20)
        Me.LabelX4.TabIndex = 38
        Me.LabelX4.Text = "HASTA"
        'tdesde
        Me.tdesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tdesde.Location = New System.Drawing.Point(6, 38)
        Me.tdesde.Name = "tdesde"
        Me.tdesde.Size = New System.Drawing.Size(127, 24)
        Me.tdesde.TabIndex = 37
        'LabelX2
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(6, 17)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(127, 20)
        Me.LabelX2.TabIndex = 36
        Me.LabelX2.Text = "DESDE"
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.tanuladas)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.tbuscarpersonalizado)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 90)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1036, 51)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "BUSQUEDA PERSONALIZADA"
        'tanuladas
        Me.tanuladas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tanuladas.AutoSize = True
        Me.tanuladas.LinkColor = System.Drawing.Color.Crimson
        Me.tanuladas.Location = New System.Drawing.Point(958, 21)
        Me.tanuladas.Name = "tanuladas"
        Me.tanuladas.Size = New System.Drawing.Size(70, 13)
        Me.tanuladas.TabIndex = 82
        Me.tanuladas.TabStop = True
        Me.tanuladas.Text = "Ver Anuladas"
        'PictureBox1
        Me.PictureBox1.Image = My.Resources.Resources.buscardocumento25
        Me.PictureBox1.Location = New System.Drawing.Point(827, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 44
        Me.PictureBox1.TabStop = False
        'tbuscarpersonalizado
        Me.tbuscarpersonalizado.BackColor = System.Drawing.Color.White
        Me.tbuscarpersonalizado.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tbuscarpersonalizado.Border.Class = "RibbonGalleryContainer"
        Me.tbuscarpersonalizado.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbuscarpersonalizado.Border.PaddingRight = 30
        Me.tbuscarpersonalizado.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tbuscarpersonalizado.ForeColor = System.Drawing.Color.Black
        Me.tbuscarpersonalizado.Location = New System.Drawing.Point(6, 16)
        Me.tbuscarpersonalizado.Name = "tbuscarpersonalizado"
        Me.tbuscarpersonalizado.Size = New System.Drawing.Size(846, 26)
        Me.tbuscarpersonalizado.TabIndex = 42
        'ddatos
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle97.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle97
        Me.ddatos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ddatos.AutoGenerateColumns = False
        Me.ddatos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ddatos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ddatos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle98.BackColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle98.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle98.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle98.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle98.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle98.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle98
        Me.ddatos.ColumnHeadersHeight = 30
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.FechaDataGridViewTextBoxColumn, Me.FechacountDataGridViewTextBoxColumn, Me.IdoperacionDataGridViewTextBoxColumn, Me.TipodocumentoDataGridViewTextBoxColumn, Me.TipodocumentocodigoDataGridViewTextBoxColumn, Me.ClienteDataGridViewTextBoxColumn, Me.ClienteidDataGridViewTextBoxColumn, Me.DuiDataGridViewTextBoxColumn, Me.NitDataGridViewTextBoxColumn, Me.DireccionDataGridViewTextBoxColumn, Me.DeptoDataGridViewTextBoxColumn, Me.DeptocodigoDataGridViewTextBoxColumn, Me.MunicipioDataGridViewTextBoxColumn, Me.MunicipiocodigoDataGridViewTextBoxColumn, Me.CorreoDataGridViewTextBoxColumn, Me.TelefonoDataGridViewTextBoxColumn, Me.NrcDataGridViewTextBoxColumn, Me.ActividadDataGridViewTextBoxColumn, Me.ActividadcodigoDataGridViewTextBoxColumn, Me.CantidaditemDataGridViewTextBoxColumn, Me.VentasafectasDataGridViewTextBoxColumn, Me.VentasexentasDataGridViewTextBoxColumn, Me.VentasnosujetsaDataGridViewTextBoxColumn, Me.IvaretenidoDataGridViewTextBoxColumn, Me.IvaDataGridViewTextBoxColumn, Me.RentaDataGridViewTextBoxColumn, Me.TotalapagarDataGridViewTextBoxColumn, Me.VueltoDataGridViewTextBoxColumn, Me.VendedorDataGridViewTextBoxColumn, Me.CajaDataGridViewTextBoxColumn, Me.FpefectivoDataGridViewTextBoxColumn, Me.FpchequeDataGridViewTextBoxColumn, Me.FpchequerefDataGridViewTextBoxColumn, Me.FptarjetaDataGridViewTextBoxColumn, Me.FptarjetarefDataGridViewTextBoxColumn, Me.FptransferenciaDataGridViewTextBoxColumn, Me.FptransferenciarefDataGridViewTextBoxColumn, Me.FpotrosDataGridViewTextBoxColumn, Me.FpotrosrefDataGridViewTextBoxColumn, Me.CodigogeneracionDataGridViewTextBoxColumn, Me.NumerodecontrolDataGridViewTextBoxColumn, Me.SelloDataGridViewTextBoxColumn, Me.ModelodefacturacionDataGridViewTextBoxColumn, Me.TipotransmisionDataGridViewTextBoxColumn, Me.FechayhorageneracionDataGridViewTextBoxColumn, Me.EmisorcodigoDataGridViewTextBoxColumn, Me.ValorenletrasDataGridViewTextBoxColumn, Me.CondiciondelaoperacionDataGridViewTextBoxColumn, Me.QrDataGridViewTextBoxColumn, Me.EstadoDataGridViewTextBoxColumn, Me.JsonenviadoDataGridViewTextBoxColumn, Me.JsonrespuestaDataGridViewTextBoxColumn, Me.JsonanuladoDataGridViewTextBoxColumn, Me.desde, Me.para, Me.tk, Me.cpdf, Me.cjson, Me.cenviar, Me.c_qr, Me.edit, Me.celiminar})
        Me.ddatos.DataSource = Me.DocumentosemitidosBindingSource
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle101.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle101.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.Color.Lime
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle101
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(12, 170)
        Me.ddatos.Name = "ddatos"
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle99.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle99.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle99.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle99.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle99.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle99.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle99
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 30
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(1034, 390)
        Me.ddatos.TabIndex = 49
        'DocumentosemitidosBindingSource
        Me.DocumentosemitidosBindingSource.DataMember = "documentosemitidos"
        Me.DocumentosemitidosBindingSource.DataSource = Me.DteproDataSet
        'DteproDataSet
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'DataGridViewImageColumn1
        Me.DataGridViewImageColumn1.HeaderText = "PDF"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.pdf_25
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 30
        'DataGridViewImageColumn2
        Me.DataGridViewImageColumn2.HeaderText = "JSON"
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.json_25
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Width = 30
        'DataGridViewImageColumn3
        Me.DataGridViewImageColumn3.HeaderText = "ENV."
        Me.DataGridViewImageColumn3.Image = My.Resources.Resources.enviar25
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.Width = 30
        'DataGridViewImageColumn4
        Me.DataGridViewImageColumn4.HeaderText = "QR"
        Me.DataGridViewImageColumn4.Image = My.Resources.Resources.qr25
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.Width = 30
        'DataGridViewImageColumn5
        Me.DataGridViewImageColumn5.HeaderText = "ELM."
        Me.DataGridViewImageColumn5.Image = My.Resources.Resources.delete25
        Me.DataGridViewImageColumn5.Name = "DataGridViewImageColumn5"
        Me.DataGridViewImageColumn5.Width = 30
        'bdescargarlospdf
        Me.bdescargarlospdf.BackColor = System.Drawing.Color.White
        Me.bdescargarlospdf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bdescargarlospdf.ForeColor = System.Drawing.Color.Black
        Me.bdescargarlospdf.Image = My.Resources.Resources.pdf_25
        Me.bdescargarlospdf.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bdescargarlospdf.Location = New System.Drawing.Point(913, 53)
        Me.bdescargarlospdf.Name = "bdescargarlospdf"
        Me.bdescargarlospdf.Size = New System.Drawing.Size(135, 30)
        Me.bdescargarlospdf.TabIndex = 47
        Me.bdescargarlospdf.Text = "Obtener los PDF"
        Me.bdescargarlospdf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bdescargarlospdf.UseVisualStyleBackColor = False
        'bdescargarlosjoson
        Me.bdescargarlosjoson.BackColor = System.Drawing.Color.White
        Me.bdescargarlosjoson.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bdescargarlosjoson.ForeColor = System.Drawing.Color.Black
        Me.bdescargarlosjoson.Image = My.Resources.Resources.json_25
        Me.bdescargarlosjoson.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bdescargarlosjoson.Location = New System.Drawing.Point(913, 17)
        Me.bdescargarlosjoson.Name = "bdescargarlosjoson"
        Me.bdescargarlosjoson.Size = New System.Drawing.Size(135, 30)
        Me.bdescargarlosjoson.TabIndex = 46
        Me.bdescargarlosjoson.Text = "Obtener los JSON"
        Me.bdescargarlosjoson.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bdescargarlosjoson.UseVisualStyleBackColor = False
        'bbuscardte
        Me.bbuscardte.BackColor = System.Drawing.Color.White
        Me.bbuscardte.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscardte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.bbuscardte.Image = My.Resources.Resources.buscardocumento25
        Me.bbuscardte.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bbuscardte.Location = New System.Drawing.Point(777, 16)
        Me.bbuscardte.Name = "bbuscardte"
        Me.bbuscardte.Size = New System.Drawing.Size(130, 68)
        Me.bbuscardte.TabIndex = 44
        Me.bbuscardte.Text = "Buscar DTE'S"
        Me.bbuscardte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bbuscardte.UseVisualStyleBackColor = False
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.btraslados)
        Me.GroupBox8.Controls.Add(Me.bajustes)
        Me.GroupBox8.Controls.Add(Me.bcompra)
        Me.GroupBox8.Controls.Add(Me.bventa)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(236, 72)
        Me.GroupBox8.TabIndex = 50
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "METODO"
        'btraslados
        Me.btraslados.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btraslados.BackColor = System.Drawing.Color.Gainsboro
        Me.btraslados.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.btraslados.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btraslados.Location = New System.Drawing.Point(166, 43)
        Me.btraslados.Name = "btraslados"
        Me.btraslados.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(5)
        Me.btraslados.Size = New System.Drawing.Size(64, 23)
        Me.btraslados.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btraslados.TabIndex = 0
        Me.btraslados.Text = "TRASLADOS"
        Me.btraslados.TextColor = System.Drawing.Color.White
        'bajustes
        Me.bajustes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bajustes.BackColor = System.Drawing.Color.Gainsboro
        Me.bajustes.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.bajustes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bajustes.Location = New System.Drawing.Point(166, 19)
        Me.bajustes.Name = "bajustes"
        Me.bajustes.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(5)
        Me.bajustes.Size = New System.Drawing.Size(64, 23)
        Me.bajustes.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bajustes.TabIndex = 0
        Me.bajustes.Text = "AJUSTES"
        Me.bajustes.TextColor = System.Drawing.Color.White
        'bcompra
        Me.bcompra.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bcompra.BackColor = System.Drawing.Color.Gainsboro
        Me.bcompra.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.bcompra.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcompra.Location = New System.Drawing.Point(81, 19)
        Me.bcompra.Name = "bcompra"
        Me.bcompra.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(5)
        Me.bcompra.Size = New System.Drawing.Size(79, 47)
        Me.bcompra.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bcompra.TabIndex = 0
        Me.bcompra.Text = "COMPRA"
        Me.bcompra.TextColor = System.Drawing.Color.White
        'bventa
        Me.bventa.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bventa.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.bventa.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.bventa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bventa.Location = New System.Drawing.Point(6, 19)
        Me.bventa.Name = "bventa"
        Me.bventa.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(5)
        Me.bventa.Size = New System.Drawing.Size(69, 47)
        Me.bventa.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bventa.TabIndex = 0
        Me.bventa.Text = "VENTA"
        Me.bventa.TextColor = System.Drawing.Color.White
        'DocumentosemitidosTableAdapter
        Me.DocumentosemitidosTableAdapter.ClearBeforeFill = True
        'LabelX1
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 573)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(58, 23)
        Me.LabelX1.TabIndex = 51
        Me.LabelX1.Text = "Suma : "
        'ttotal
        Me.ttotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ttotal.BackgroundStyle.Class = ""
        Me.ttotal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttotal.Location = New System.Drawing.Point(76, 573)
        Me.ttotal.Name = "ttotal"
        Me.ttotal.Size = New System.Drawing.Size(970, 23)
        Me.ttotal.TabIndex = 51
        Me.ttotal.Text = "0.00"
        'ddocumentosemitidos
        Me.ddocumentosemitidos.AllowUserToAddRows = False
        Me.ddocumentosemitidos.AllowUserToDeleteRows = False
        Me.ddocumentosemitidos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ddocumentosemitidos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ddocumentosemitidos.Location = New System.Drawing.Point(415, 307)
        Me.ddocumentosemitidos.Name = "ddocumentosemitidos"
        Me.ddocumentosemitidos.ReadOnly = True
        Me.ddocumentosemitidos.Size = New System.Drawing.Size(240, 150)
        Me.ddocumentosemitidos.TabIndex = 52
        'dkardex
        Me.dkardex.AllowUserToAddRows = False
        Me.dkardex.AllowUserToDeleteRows = False
        Me.dkardex.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dkardex.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dkardex.Location = New System.Drawing.Point(661, 307)
        Me.dkardex.Name = "dkardex"
        Me.dkardex.ReadOnly = True
        Me.dkardex.Size = New System.Drawing.Size(240, 150)
        Me.dkardex.TabIndex = 52
        'IdDataGridViewTextBoxColumn
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        'FechaDataGridViewTextBoxColumn
        Me.FechaDataGridViewTextBoxColumn.DataPropertyName = "fecha"
        Me.FechaDataGridViewTextBoxColumn.HeaderText = "FECHA"
        Me.FechaDataGridViewTextBoxColumn.Name = "FechaDataGridViewTextBoxColumn"
        Me.FechaDataGridViewTextBoxColumn.Width = 75
        'FechacountDataGridViewTextBoxColumn
        Me.FechacountDataGridViewTextBoxColumn.DataPropertyName = "fecha_count"
        Me.FechacountDataGridViewTextBoxColumn.HeaderText = "fecha_count"
        Me.FechacountDataGridViewTextBoxColumn.Name = "FechacountDataGridViewTextBoxColumn"
        Me.FechacountDataGridViewTextBoxColumn.Visible = False
        'IdoperacionDataGridViewTextBoxColumn
        Me.IdoperacionDataGridViewTextBoxColumn.DataPropertyName = "idoperacion"
        Me.IdoperacionDataGridViewTextBoxColumn.HeaderText = "iDop."
        Me.IdoperacionDataGridViewTextBoxColumn.Name = "IdoperacionDataGridViewTextBoxColumn"
        Me.IdoperacionDataGridViewTextBoxColumn.Width = 50
        'TipodocumentoDataGridViewTextBoxColumn
        Me.TipodocumentoDataGridViewTextBoxColumn.DataPropertyName = "tipodocumento"
        Me.TipodocumentoDataGridViewTextBoxColumn.HeaderText = "TIPO DE DOCUMENTO"
        Me.TipodocumentoDataGridViewTextBoxColumn.Name = "TipodocumentoDataGridViewTextBoxColumn"
        Me.TipodocumentoDataGridViewTextBoxColumn.Width = 80
        'TipodocumentocodigoDataGridViewTextBoxColumn
        Me.TipodocumentocodigoDataGridViewTextBoxColumn.DataPropertyName = "tipodocumento_codigo"
        Me.TipodocumentocodigoDataGridViewTextBoxColumn.HeaderText = "tipodocumento_codigo"
        Me.TipodocumentocodigoDataGridViewTextBoxColumn.Name = "TipodocumentocodigoDataGridViewTextBoxColumn"
        Me.TipodocumentocodigoDataGridViewTextBoxColumn.Visible = False
        'ClienteDataGridViewTextBoxColumn
        Me.ClienteDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ClienteDataGridViewTextBoxColumn.DataPropertyName = "cliente"
        Me.ClienteDataGridViewTextBoxColumn.HeaderText = "CLIENTE"
        Me.ClienteDataGridViewTextBoxColumn.Name = "ClienteDataGridViewTextBoxColumn"
        'ClienteidDataGridViewTextBoxColumn
        Me.ClienteidDataGridViewTextBoxColumn.DataPropertyName = "cliente_id"
        Me.ClienteidDataGridViewTextBoxColumn.HeaderText = "IDClte."
        Me.ClienteidDataGridViewTextBoxColumn.Name = "ClienteidDataGridViewTextBoxColumn"
        Me.ClienteidDataGridViewTextBoxColumn.Width = 50
        'DuiDataGridViewTextBoxColumn
        Me.DuiDataGridViewTextBoxColumn.DataPropertyName = "dui"
        Me.DuiDataGridViewTextBoxColumn.HeaderText = "dui"
        Me.DuiDataGridViewTextBoxColumn.Name = "DuiDataGridViewTextBoxColumn"
        Me.DuiDataGridViewTextBoxColumn.Visible = False
        'NitDataGridViewTextBoxColumn
        Me.NitDataGridViewTextBoxColumn.DataPropertyName = "nit"
        Me.NitDataGridViewTextBoxColumn.HeaderText = "nit"
        Me.NitDataGridViewTextBoxColumn.Name = "NitDataGridViewTextBoxColumn"
        Me.NitDataGridViewTextBoxColumn.Visible = False
        'DireccionDataGridViewTextBoxColumn
        Me.DireccionDataGridViewTextBoxColumn.DataPropertyName = "direccion"
        Me.DireccionDataGridViewTextBoxColumn.HeaderText = "direccion"
        Me.DireccionDataGridViewTextBoxColumn.Name = "DireccionDataGridViewTextBoxColumn"
        Me.DireccionDataGridViewTextBoxColumn.Visible = False
        'DeptoDataGridViewTextBoxColumn
        Me.DeptoDataGridViewTextBoxColumn.DataPropertyName = "depto"
        Me.DeptoDataGridViewTextBoxColumn.HeaderText = "depto"
        Me.DeptoDataGridViewTextBoxColumn.Name = "DeptoDataGridViewTextBoxColumn"
        Me.DeptoDataGridViewTextBoxColumn.Visible = False
        'DeptocodigoDataGridViewTextBoxColumn
        Me.DeptocodigoDataGridViewTextBoxColumn.DataPropertyName = "depto_codigo"
        Me.DeptocodigoDataGridViewTextBoxColumn.HeaderText = "depto_codigo"
        Me.DeptocodigoDataGridViewTextBoxColumn.Name = "DeptocodigoDataGridViewTextBoxColumn"
        Me.DeptocodigoDataGridViewTextBoxColumn.Visible = False
        'MunicipioDataGridViewTextBoxColumn
        Me.MunicipioDataGridViewTextBoxColumn.DataPropertyName = "municipio"
        Me.MunicipioDataGridViewTextBoxColumn.HeaderText = "municipio"
        Me.MunicipioDataGridViewTextBoxColumn.Name = "MunicipioDataGridViewTextBoxColumn"
        Me.MunicipioDataGridViewTextBoxColumn.Visible = False
        'MunicipiocodigoDataGridViewTextBoxColumn
        Me.MunicipiocodigoDataGridViewTextBoxColumn.DataPropertyName = "municipio_codigo"
        Me.MunicipiocodigoDataGridViewTextBoxColumn.HeaderText = "municipio_codigo"
        Me.MunicipiocodigoDataGridViewTextBoxColumn.Name = "MunicipiocodigoDataGridViewTextBoxColumn"
        Me.MunicipiocodigoDataGridViewTextBoxColumn.Visible = False
        'CorreoDataGridViewTextBoxColumn
        Me.CorreoDataGridViewTextBoxColumn.DataPropertyName = "correo"
        Me.CorreoDataGridViewTextBoxColumn.HeaderText = "CORREO"
        Me.CorreoDataGridViewTextBoxColumn.Name = "CorreoDataGridViewTextBoxColumn"
        'TelefonoDataGridViewTextBoxColumn
        Me.TelefonoDataGridViewTextBoxColumn.DataPropertyName = "telefono"
        Me.TelefonoDataGridViewTextBoxColumn.HeaderText = "TELEFONO"
        Me.TelefonoDataGridViewTextBoxColumn.Name = "TelefonoDataGridViewTextBoxColumn"
        Me.TelefonoDataGridViewTextBoxColumn.Visible = False
        'NrcDataGridViewTextBoxColumn
        Me.NrcDataGridViewTextBoxColumn.DataPropertyName = "nrc"
        Me.NrcDataGridViewTextBoxColumn.HeaderText = "nrc"
        Me.NrcDataGridViewTextBoxColumn.Name = "NrcDataGridViewTextBoxColumn"
        Me.NrcDataGridViewTextBoxColumn.Visible = False
        'ActividadDataGridViewTextBoxColumn
        Me.ActividadDataGridViewTextBoxColumn.DataPropertyName = "actividad"
        Me.ActividadDataGridViewTextBoxColumn.HeaderText = "actividad"
        Me.ActividadDataGridViewTextBoxColumn.Name = "ActividadDataGridViewTextBoxColumn"
        Me.ActividadDataGridViewTextBoxColumn.Visible = False
        'ActividadcodigoDataGridViewTextBoxColumn
        Me.ActividadcodigoDataGridViewTextBoxColumn.DataPropertyName = "actividad_codigo"
        Me.ActividadcodigoDataGridViewTextBoxColumn.HeaderText = "actividad_codigo"
        Me.ActividadcodigoDataGridViewTextBoxColumn.Name = "ActividadcodigoDataGridViewTextBoxColumn"
        Me.ActividadcodigoDataGridViewTextBoxColumn.Visible = False
        'CantidaditemDataGridViewTextBoxColumn
        Me.CantidaditemDataGridViewTextBoxColumn.DataPropertyName = "cantidaditem"
        Me.CantidaditemDataGridViewTextBoxColumn.HeaderText = "cantidaditem"
        Me.CantidaditemDataGridViewTextBoxColumn.Name = "CantidaditemDataGridViewTextBoxColumn"
        Me.CantidaditemDataGridViewTextBoxColumn.Visible = False
        'VentasafectasDataGridViewTextBoxColumn
        Me.VentasafectasDataGridViewTextBoxColumn.DataPropertyName = "ventas_afectas"
        Me.VentasafectasDataGridViewTextBoxColumn.HeaderText = "ventas_afectas"
        Me.VentasafectasDataGridViewTextBoxColumn.Name = "VentasafectasDataGridViewTextBoxColumn"
        Me.VentasafectasDataGridViewTextBoxColumn.Visible = False
        'VentasexentasDataGridViewTextBoxColumn
        Me.VentasexentasDataGridViewTextBoxColumn.DataPropertyName = "ventas_exentas"
        Me.VentasexentasDataGridViewTextBoxColumn.HeaderText = "ventas_exentas"
        Me.VentasexentasDataGridViewTextBoxColumn.Name = "VentasexentasDataGridViewTextBoxColumn"
        Me.VentasexentasDataGridViewTextBoxColumn.Visible = False
        'VentasnosujetsaDataGridViewTextBoxColumn
        Me.VentasnosujetsaDataGridViewTextBoxColumn.DataPropertyName = "ventas_nosujetsa"
        Me.VentasnosujetsaDataGridViewTextBoxColumn.HeaderText = "ventas_nosujetsa"
        Me.VentasnosujetsaDataGridViewTextBoxColumn.Name = "VentasnosujetsaDataGridViewTextBoxColumn"
        Me.VentasnosujetsaDataGridViewTextBoxColumn.Visible = False
        'IvaretenidoDataGridViewTextBoxColumn
        Me.IvaretenidoDataGridViewTextBoxColumn.DataPropertyName = "ivaretenido"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Format = "N2"
        Me.IvaretenidoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.IvaretenidoDataGridViewTextBoxColumn.HeaderText = "IVA RET. 1%"
        Me.IvaretenidoDataGridViewTextBoxColumn.Name = "IvaretenidoDataGridViewTextBoxColumn"
        Me.IvaretenidoDataGridViewTextBoxColumn.Visible = False
        Me.IvaretenidoDataGridViewTextBoxColumn.Width = 75
        'IvaDataGridViewTextBoxColumn
        Me.IvaDataGridViewTextBoxColumn.DataPropertyName = "iva"
        DataGridViewCellStyle14.Format = "N2"
        Me.IvaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.IvaDataGridViewTextBoxColumn.HeaderText = "IVA"
        Me.IvaDataGridViewTextBoxColumn.Name = "IvaDataGridViewTextBoxColumn"
        Me.IvaDataGridViewTextBoxColumn.Visible = False
        Me.IvaDataGridViewTextBoxColumn.Width = 50
        'RentaDataGridViewTextBoxColumn
        Me.RentaDataGridViewTextBoxColumn.DataPropertyName = "renta"
        DataGridViewCellStyle15.Format = "N2"
        Me.RentaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.RentaDataGridViewTextBoxColumn.HeaderText = "RENTA 10%"
        Me.RentaDataGridViewTextBoxColumn.Name = "RentaDataGridViewTextBoxColumn"
        Me.RentaDataGridViewTextBoxColumn.Visible = False
        Me.RentaDataGridViewTextBoxColumn.Width = 50
        'TotalapagarDataGridViewTextBoxColumn
        Me.TotalapagarDataGridViewTextBoxColumn.DataPropertyName = "totalapagar"
        DataGridViewCellStyle16.Format = "N2"
        Me.TotalapagarDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.TotalapagarDataGridViewTextBoxColumn.HeaderText = "TOTAL"
        Me.TotalapagarDataGridViewTextBoxColumn.Name = "TotalapagarDataGridViewTextBoxColumn"
        Me.TotalapagarDataGridViewTextBoxColumn.Width = 70
        'VueltoDataGridViewTextBoxColumn
        Me.VueltoDataGridViewTextBoxColumn.DataPropertyName = "vuelto"
        Me.VueltoDataGridViewTextBoxColumn.HeaderText = "VUELTO"
        Me.VueltoDataGridViewTextBoxColumn.Name = "VueltoDataGridViewTextBoxColumn"
        Me.VueltoDataGridViewTextBoxColumn.Visible = False
        'VendedorDataGridViewTextBoxColumn
        Me.VendedorDataGridViewTextBoxColumn.DataPropertyName = "vendedor"
        Me.VendedorDataGridViewTextBoxColumn.HeaderText = "vendedor"
        Me.VendedorDataGridViewTextBoxColumn.Name = "VendedorDataGridViewTextBoxColumn"
        Me.VendedorDataGridViewTextBoxColumn.Visible = False
        'CajaDataGridViewTextBoxColumn
        Me.CajaDataGridViewTextBoxColumn.DataPropertyName = "caja"
        Me.CajaDataGridViewTextBoxColumn.HeaderText = "caja"
        Me.CajaDataGridViewTextBoxColumn.Name = "CajaDataGridViewTextBoxColumn"
        Me.CajaDataGridViewTextBoxColumn.Visible = False
        'FpefectivoDataGridViewTextBoxColumn
        Me.FpefectivoDataGridViewTextBoxColumn.DataPropertyName = "fp_efectivo"
        Me.FpefectivoDataGridViewTextBoxColumn.HeaderText = "fp_efectivo"
        Me.FpefectivoDataGridViewTextBoxColumn.Name = "FpefectivoDataGridViewTextBoxColumn"
        Me.FpefectivoDataGridViewTextBoxColumn.Visible = False
        'FpchequeDataGridViewTextBoxColumn
        Me.FpchequeDataGridViewTextBoxColumn.DataPropertyName = "fp_cheque"
        Me.FpchequeDataGridViewTextBoxColumn.HeaderText = "fp_cheque"
        Me.FpchequeDataGridViewTextBoxColumn.Name = "FpchequeDataGridViewTextBoxColumn"
        Me.FpchequeDataGridViewTextBoxColumn.Visible = False
        'FpchequerefDataGridViewTextBoxColumn
        Me.FpchequerefDataGridViewTextBoxColumn.DataPropertyName = "fp_cheque_ref"
        Me.FpchequerefDataGridViewTextBoxColumn.HeaderText = "fp_cheque_ref"
        Me.FpchequerefDataGridViewTextBoxColumn.Name = "FpchequerefDataGridViewTextBoxColumn"
        Me.FpchequerefDataGridViewTextBoxColumn.Visible = False
        'FptarjetaDataGridViewTextBoxColumn
        Me.FptarjetaDataGridViewTextBoxColumn.DataPropertyName = "fp_tarjeta"
        Me.FptarjetaDataGridViewTextBoxColumn.HeaderText = "fp_tarjeta"
        Me.FptarjetaDataGridViewTextBoxColumn.Name = "FptarjetaDataGridViewTextBoxColumn"
        Me.FptarjetaDataGridViewTextBoxColumn.Visible = False
        'FptarjetarefDataGridViewTextBoxColumn
        Me.FptarjetarefDataGridViewTextBoxColumn.DataPropertyName = "fp_tarjeta_ref"
        Me.FptarjetarefDataGridViewTextBoxColumn.HeaderText = "fp_tarjeta_ref"
        Me.FptarjetarefDataGridViewTextBoxColumn.Name = "FptarjetarefDataGridViewTextBoxColumn"
        Me.FptarjetarefDataGridViewTextBoxColumn.Visible = False
        'FptransferenciaDataGridViewTextBoxColumn
        Me.FptransferenciaDataGridViewTextBoxColumn.DataPropertyName = "fp_transferencia"
        Me.FptransferenciaDataGridViewTextBoxColumn.HeaderText = "fp_transferencia"
        Me.FptransferenciaDataGridViewTextBoxColumn.Name = "FptransferenciaDataGridViewTextBoxColumn"
        Me.FptransferenciaDataGridViewTextBoxColumn.Visible = False
        'FptransferenciarefDataGridViewTextBoxColumn
        Me.FptransferenciarefDataGridViewTextBoxColumn.DataPropertyName = "fp_transferencia_ref"
        Me.FptransferenciarefDataGridViewTextBoxColumn.HeaderText = "fp_transferencia_ref"
        Me.FptransferenciarefDataGridViewTextBoxColumn.Name = "FptransferenciarefDataGridViewTextBoxColumn"
        Me.FptransferenciarefDataGridViewTextBoxColumn.Visible = False
        'FpotrosDataGridViewTextBoxColumn
        Me.FpotrosDataGridViewTextBoxColumn.DataPropertyName = "fp_otros"
        Me.FpotrosDataGridViewTextBoxColumn.HeaderText = "fp_otros"
        Me.FpotrosDataGridViewTextBoxColumn.Name = "FpotrosDataGridViewTextBoxColumn"
        Me.FpotrosDataGridViewTextBoxColumn.Visible = False
        'FpotrosrefDataGridViewTextBoxColumn
        Me.FpotrosrefDataGridViewTextBoxColumn.DataPropertyName = "fp_otros_ref"
        Me.FpotrosrefDataGridViewTextBoxColumn.HeaderText = "fp_otros_ref"
        Me.FpotrosrefDataGridViewTextBoxColumn.Name = "FpotrosrefDataGridViewTextBoxColumn"
        Me.FpotrosrefDataGridViewTextBoxColumn.Visible = False
        'CodigogeneracionDataGridViewTextBoxColumn
        Me.CodigogeneracionDataGridViewTextBoxColumn.DataPropertyName = "codigogeneracion"
        Me.CodigogeneracionDataGridViewTextBoxColumn.HeaderText = "CODIGO DE GEN."
        Me.CodigogeneracionDataGridViewTextBoxColumn.Name = "CodigogeneracionDataGridViewTextBoxColumn"
        Me.CodigogeneracionDataGridViewTextBoxColumn.Width = 80
        'NumerodecontrolDataGridViewTextBoxColumn
        Me.NumerodecontrolDataGridViewTextBoxColumn.DataPropertyName = "numerodecontrol"
        Me.NumerodecontrolDataGridViewTextBoxColumn.HeaderText = "# CONTROL"
        Me.NumerodecontrolDataGridViewTextBoxColumn.Name = "NumerodecontrolDataGridViewTextBoxColumn"
        Me.NumerodecontrolDataGridViewTextBoxColumn.Width = 80
        'SelloDataGridViewTextBoxColumn
        Me.SelloDataGridViewTextBoxColumn.DataPropertyName = "sello"
        Me.SelloDataGridViewTextBoxColumn.HeaderText = "SELLO"
        Me.SelloDataGridViewTextBoxColumn.Name = "SelloDataGridViewTextBoxColumn"
        Me.SelloDataGridViewTextBoxColumn.Width = 50
        'ModelodefacturacionDataGridViewTextBoxColumn
        Me.ModelodefacturacionDataGridViewTextBoxColumn.DataPropertyName = "modelodefacturacion"
        Me.ModelodefacturacionDataGridViewTextBoxColumn.HeaderText = "modelodefacturacion"
        Me.ModelodefacturacionDataGridViewTextBoxColumn.Name = "ModelodefacturacionDataGridViewTextBoxColumn"
        Me.ModelodefacturacionDataGridViewTextBoxColumn.Visible = False
        'TipotransmisionDataGridViewTextBoxColumn
        Me.TipotransmisionDataGridViewTextBoxColumn.DataPropertyName = "tipotransmision"
        Me.TipotransmisionDataGridViewTextBoxColumn.HeaderText = "tipotransmision"
        Me.TipotransmisionDataGridViewTextBoxColumn.Name = "TipotransmisionDataGridViewTextBoxColumn"
        Me.TipotransmisionDataGridViewTextBoxColumn.Visible = False
        'FechayhorageneracionDataGridViewTextBoxColumn
        Me.FechayhorageneracionDataGridViewTextBoxColumn.DataPropertyName = "fechayhorageneracion"
        Me.FechayhorageneracionDataGridViewTextBoxColumn.HeaderText = "fechayhorageneracion"
        Me.FechayhorageneracionDataGridViewTextBoxColumn.Name = "FechayhorageneracionDataGridViewTextBoxColumn"
        Me.FechayhorageneracionDataGridViewTextBoxColumn.Visible = False
        'EmisorcodigoDataGridViewTextBoxColumn
        Me.EmisorcodigoDataGridViewTextBoxColumn.DataPropertyName = "emisor_codigo"
        Me.EmisorcodigoDataGridViewTextBoxColumn.HeaderText = "emisor_codigo"
        Me.EmisorcodigoDataGridViewTextBoxColumn.Name = "EmisorcodigoDataGridViewTextBoxColumn"
        Me.EmisorcodigoDataGridViewTextBoxColumn.Visible = False
        'ValorenletrasDataGridViewTextBoxColumn
        Me.ValorenletrasDataGridViewTextBoxColumn.DataPropertyName = "valorenletras"
        Me.ValorenletrasDataGridViewTextBoxColumn.HeaderText = "valorenletras"
        Me.ValorenletrasDataGridViewTextBoxColumn.Name = "ValorenletrasDataGridViewTextBoxColumn"
        Me.ValorenletrasDataGridViewTextBoxColumn.Visible = False
        'CondiciondelaoperacionDataGridViewTextBoxColumn
        Me.CondiciondelaoperacionDataGridViewTextBoxColumn.DataPropertyName = "condiciondelaoperacion"
        Me.CondiciondelaoperacionDataGridViewTextBoxColumn.HeaderText = "condiciondelaoperacion"
        Me.CondiciondelaoperacionDataGridViewTextBoxColumn.Name = "CondiciondelaoperacionDataGridViewTextBoxColumn"
        Me.CondiciondelaoperacionDataGridViewTextBoxColumn.Visible = False
        'QrDataGridViewTextBoxColumn
        Me.QrDataGridViewTextBoxColumn.DataPropertyName = "qr"
        Me.QrDataGridViewTextBoxColumn.HeaderText = "qr"
        Me.QrDataGridViewTextBoxColumn.Name = "QrDataGridViewTextBoxColumn"
        Me.QrDataGridViewTextBoxColumn.Visible = False
        'EstadoDataGridViewTextBoxColumn
        Me.EstadoDataGridViewTextBoxColumn.DataPropertyName = "estado"
        Me.EstadoDataGridViewTextBoxColumn.HeaderText = "ESTADO"
        Me.EstadoDataGridViewTextBoxColumn.Name = "EstadoDataGridViewTextBoxColumn"
        Me.EstadoDataGridViewTextBoxColumn.Width = 70
        'JsonenviadoDataGridViewTextBoxColumn
        Me.JsonenviadoDataGridViewTextBoxColumn.DataPropertyName = "json_enviado"
        Me.JsonenviadoDataGridViewTextBoxColumn.HeaderText = "json_enviado"
        Me.JsonenviadoDataGridViewTextBoxColumn.Name = "JsonenviadoDataGridViewTextBoxColumn"
        Me.JsonenviadoDataGridViewTextBoxColumn.Visible = False
        'JsonrespuestaDataGridViewTextBoxColumn
        Me.JsonrespuestaDataGridViewTextBoxColumn.DataPropertyName = "json_respuesta"
        Me.JsonrespuestaDataGridViewTextBoxColumn.HeaderText = "json_respuesta"
        Me.JsonrespuestaDataGridViewTextBoxColumn.Name = "JsonrespuestaDataGridViewTextBoxColumn"
        Me.JsonrespuestaDataGridViewTextBoxColumn.Visible = False
        'JsonanuladoDataGridViewTextBoxColumn
        Me.JsonanuladoDataGridViewTextBoxColumn.DataPropertyName = "json_anulado"
        Me.JsonanuladoDataGridViewTextBoxColumn.HeaderText = "json_anulado"
        Me.JsonanuladoDataGridViewTextBoxColumn.Name = "JsonanuladoDataGridViewTextBoxColumn"
        Me.JsonanuladoDataGridViewTextBoxColumn.Visible = False
        'desde
        Me.desde.DataPropertyName = "desde"
        Me.desde.HeaderText = "desde"
        Me.desde.Name = "desde"
        Me.desde.Visible = False
        'para
        Me.para.DataPropertyName = "para"
        Me.para.HeaderText = "para"
        Me.para.Name = "para"
        Me.para.Visible = False
        'tk
        Me.tk.HeaderText = "Tk"
        Me.tk.Image = My.Resources.Resources.ticket25
        Me.tk.Name = "tk"
        Me.tk.Width = 30
        'cpdf
        Me.cpdf.HeaderText = "PDF"
        Me.cpdf.Image = My.Resources.Resources.pdf_25
        Me.cpdf.Name = "cpdf"
        Me.cpdf.Width = 30
        'cjson
        Me.cjson.HeaderText = "JSON"
        Me.cjson.Image = My.Resources.Resources.json_25
        Me.cjson.Name = "cjson"
        Me.cjson.Width = 30
        'cenviar
        Me.cenviar.HeaderText = "ENV."
        Me.cenviar.Image = My.Resources.Resources.enviar25
        Me.cenviar.Name = "cenviar"
        Me.cenviar.Width = 30
        'c_qr
        Me.c_qr.HeaderText = "QR"
        Me.c_qr.Image = My.Resources.Resources.qr25
        Me.c_qr.Name = "c_qr"
        Me.c_qr.Width = 30
        'edit
        Me.edit.HeaderText = "EDI."
        Me.edit.Image = My.Resources.Resources.edit_25
        Me.edit.Name = "edit"
        Me.edit.Width = 30
        'celiminar
        Me.celiminar.HeaderText = "ELM."
        Me.celiminar.Image = My.Resources.Resources.delete25
        Me.celiminar.Name = "celiminar"
        Me.celiminar.Width = 30
        'f_administradordte
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1058, 599)
        Me.Controls.Add(Me.ttotal)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.bdescargarlospdf)
        Me.Controls.Add(Me.bdescargarlosjoson)
        Me.Controls.Add(Me.bbuscardte)
        Me.Controls.Add(Me.gtipodte)
        Me.Controls.Add(Me.dkardex)
        Me.Controls.Add(Me.ddocumentosemitidos)
        Me.Name = "f_administradordte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_administradordte"
        Me.gtipodte.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentosemitidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.ddocumentosemitidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dkardex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
