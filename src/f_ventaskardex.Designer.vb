<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_ventaskardex
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim PreciounitarioDataGridViewTextBoxColumn_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim MontoDataGridViewTextBoxColumn_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim SALDOS_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechacountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdoperacionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoinventarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CantidadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescripcionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreciounitarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipodeventaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipodocumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocreferenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MetodoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SALDOS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KardexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.gparametros = New System.Windows.Forms.GroupBox()
        Me.bbuscar = New System.Windows.Forms.Button()
        Me.tcodigo = New DevComponents.DotNetBar.LabelX()
        Me.bbuscarxcodigo = New System.Windows.Forms.Button()
        Me.tsucursal = New System.Windows.Forms.ComboBox()
        Me.thasta = New System.Windows.Forms.DateTimePicker()
        Me.tdescripcion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.tdesde = New System.Windows.Forms.DateTimePicker()
        Me.lsucursales = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ttitulo = New DevComponents.DotNetBar.LabelX()
        Me.ttotal = New DevComponents.DotNetBar.LabelX()
        Me.tcontrasena = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.balerta = New System.Windows.Forms.PictureBox()
        Me.KardexTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.kardexTableAdapter()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KardexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gparametros.SuspendLayout()
        CType(Me.balerta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ddatos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ddatos.AutoGenerateColumns = False
        Me.ddatos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ddatos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ddatos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ddatos.ColumnHeadersHeight = 35
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.FechaDataGridViewTextBoxColumn, Me.FechacountDataGridViewTextBoxColumn, Me.IdoperacionDataGridViewTextBoxColumn, Me.TipoinventarioDataGridViewTextBoxColumn, Me.CodigoDataGridViewTextBoxColumn, Me.CantidadDataGridViewTextBoxColumn, Me.DescripcionDataGridViewTextBoxColumn, Me.PreciounitarioDataGridViewTextBoxColumn, Me.MontoDataGridViewTextBoxColumn, Me.TipodeventaDataGridViewTextBoxColumn, Me.TipodocumentoDataGridViewTextBoxColumn, Me.DocreferenciaDataGridViewTextBoxColumn, Me.DesdeDataGridViewTextBoxColumn, Me.ParaDataGridViewTextBoxColumn, Me.MetodoDataGridViewTextBoxColumn, Me.SALDOS})
        Me.ddatos.DataSource = Me.KardexBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle3
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(12, 139)
        Me.ddatos.Name = "ddatos"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 23
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(1001, 311)
        Me.ddatos.TabIndex = 13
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
        'FechacountDataGridViewTextBoxColumn
        '
        Me.FechacountDataGridViewTextBoxColumn.DataPropertyName = "fecha_count"
        Me.FechacountDataGridViewTextBoxColumn.HeaderText = "fecha_count"
        Me.FechacountDataGridViewTextBoxColumn.Name = "FechacountDataGridViewTextBoxColumn"
        Me.FechacountDataGridViewTextBoxColumn.Visible = False
        '
        'IdoperacionDataGridViewTextBoxColumn
        '
        Me.IdoperacionDataGridViewTextBoxColumn.DataPropertyName = "idoperacion"
        Me.IdoperacionDataGridViewTextBoxColumn.HeaderText = "iD Op."
        Me.IdoperacionDataGridViewTextBoxColumn.Name = "IdoperacionDataGridViewTextBoxColumn"
        Me.IdoperacionDataGridViewTextBoxColumn.Width = 50
        '
        'TipoinventarioDataGridViewTextBoxColumn
        '
        Me.TipoinventarioDataGridViewTextBoxColumn.DataPropertyName = "tipoinventario"
        Me.TipoinventarioDataGridViewTextBoxColumn.HeaderText = "TIPO INV."
        Me.TipoinventarioDataGridViewTextBoxColumn.Name = "TipoinventarioDataGridViewTextBoxColumn"
        Me.TipoinventarioDataGridViewTextBoxColumn.Visible = False
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "CODIGO"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        Me.CodigoDataGridViewTextBoxColumn.Width = 70
        '
        'CantidadDataGridViewTextBoxColumn
        '
        Me.CantidadDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.CantidadDataGridViewTextBoxColumn.DataPropertyName = "cantidad"
        Me.CantidadDataGridViewTextBoxColumn.HeaderText = "CANT."
        Me.CantidadDataGridViewTextBoxColumn.Name = "CantidadDataGridViewTextBoxColumn"
        Me.CantidadDataGridViewTextBoxColumn.Width = 50
        '
        'DescripcionDataGridViewTextBoxColumn
        '
        Me.DescripcionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DescripcionDataGridViewTextBoxColumn.DataPropertyName = "descripcion"
        Me.DescripcionDataGridViewTextBoxColumn.HeaderText = "DESCRIPCION"
        Me.DescripcionDataGridViewTextBoxColumn.Name = "DescripcionDataGridViewTextBoxColumn"
        '
        'PreciounitarioDataGridViewTextBoxColumn
        '
        Me.PreciounitarioDataGridViewTextBoxColumn.DataPropertyName = "preciounitario"
        PreciounitarioDataGridViewTextBoxColumn_DefaultCellStyle.Format = "N2"
        Me.PreciounitarioDataGridViewTextBoxColumn.DefaultCellStyle = PreciounitarioDataGridViewTextBoxColumn_DefaultCellStyle
        Me.PreciounitarioDataGridViewTextBoxColumn.HeaderText = "PRECIO"
        Me.PreciounitarioDataGridViewTextBoxColumn.Name = "PreciounitarioDataGridViewTextBoxColumn"
        '
        'MontoDataGridViewTextBoxColumn
        '
        Me.MontoDataGridViewTextBoxColumn.DataPropertyName = "monto"
        MontoDataGridViewTextBoxColumn_DefaultCellStyle.Format = "N2"
        Me.MontoDataGridViewTextBoxColumn.DefaultCellStyle = MontoDataGridViewTextBoxColumn_DefaultCellStyle
        Me.MontoDataGridViewTextBoxColumn.HeaderText = "MONTO"
        Me.MontoDataGridViewTextBoxColumn.Name = "MontoDataGridViewTextBoxColumn"
        '
        'TipodeventaDataGridViewTextBoxColumn
        '
        Me.TipodeventaDataGridViewTextBoxColumn.DataPropertyName = "tipodeventa"
        Me.TipodeventaDataGridViewTextBoxColumn.HeaderText = "tipodeventa"
        Me.TipodeventaDataGridViewTextBoxColumn.Name = "TipodeventaDataGridViewTextBoxColumn"
        Me.TipodeventaDataGridViewTextBoxColumn.Visible = False
        '
        'TipodocumentoDataGridViewTextBoxColumn
        '
        Me.TipodocumentoDataGridViewTextBoxColumn.DataPropertyName = "tipodocumento"
        Me.TipodocumentoDataGridViewTextBoxColumn.HeaderText = "TIPO DOCUMENTO"
        Me.TipodocumentoDataGridViewTextBoxColumn.Name = "TipodocumentoDataGridViewTextBoxColumn"
        '
        'DocreferenciaDataGridViewTextBoxColumn
        '
        Me.DocreferenciaDataGridViewTextBoxColumn.DataPropertyName = "doc_referencia"
        Me.DocreferenciaDataGridViewTextBoxColumn.HeaderText = "doc_referencia"
        Me.DocreferenciaDataGridViewTextBoxColumn.Name = "DocreferenciaDataGridViewTextBoxColumn"
        Me.DocreferenciaDataGridViewTextBoxColumn.Visible = False
        '
        'DesdeDataGridViewTextBoxColumn
        '
        Me.DesdeDataGridViewTextBoxColumn.DataPropertyName = "desde"
        Me.DesdeDataGridViewTextBoxColumn.HeaderText = "DESDE"
        Me.DesdeDataGridViewTextBoxColumn.Name = "DesdeDataGridViewTextBoxColumn"
        Me.DesdeDataGridViewTextBoxColumn.Visible = False
        '
        'ParaDataGridViewTextBoxColumn
        '
        Me.ParaDataGridViewTextBoxColumn.DataPropertyName = "para"
        Me.ParaDataGridViewTextBoxColumn.HeaderText = "PARA"
        Me.ParaDataGridViewTextBoxColumn.Name = "ParaDataGridViewTextBoxColumn"
        Me.ParaDataGridViewTextBoxColumn.Visible = False
        '
        'MetodoDataGridViewTextBoxColumn
        '
        Me.MetodoDataGridViewTextBoxColumn.DataPropertyName = "metodo"
        Me.MetodoDataGridViewTextBoxColumn.HeaderText = "METODO"
        Me.MetodoDataGridViewTextBoxColumn.Name = "MetodoDataGridViewTextBoxColumn"
        Me.MetodoDataGridViewTextBoxColumn.Visible = False
        '
        'SALDOS
        '
        SALDOS_DefaultCellStyle.Format = "N2"
        Me.SALDOS.DefaultCellStyle = SALDOS_DefaultCellStyle
        Me.SALDOS.HeaderText = "SALDO"
        Me.SALDOS.Name = "SALDOS"
        '
        'KardexBindingSource
        '
        Me.KardexBindingSource.DataMember = "kardex"
        Me.KardexBindingSource.DataSource = Me.DteproDataSet
        '
        'DteproDataSet
        '
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gparametros
        '
        Me.gparametros.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gparametros.Controls.Add(Me.bbuscar)
        Me.gparametros.Controls.Add(Me.tcodigo)
        Me.gparametros.Controls.Add(Me.bbuscarxcodigo)
        Me.gparametros.Controls.Add(Me.tsucursal)
        Me.gparametros.Controls.Add(Me.thasta)
        Me.gparametros.Controls.Add(Me.tdescripcion)
        Me.gparametros.Controls.Add(Me.LabelX2)
        Me.gparametros.Controls.Add(Me.tdesde)
        Me.gparametros.Controls.Add(Me.lsucursales)
        Me.gparametros.Controls.Add(Me.LabelX1)
        Me.gparametros.Location = New System.Drawing.Point(12, 54)
        Me.gparametros.Name = "gparametros"
        Me.gparametros.Size = New System.Drawing.Size(1001, 79)
        Me.gparametros.TabIndex = 14
        Me.gparametros.TabStop = False
        Me.gparametros.Text = "Parametros"
        '
        'bbuscar
        '
        Me.bbuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bbuscar.FlatAppearance.BorderSize = 0
        Me.bbuscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscar.Image = My.Resources.Resources.seleccionar_mano_23
        Me.bbuscar.Location = New System.Drawing.Point(412, 38)
        Me.bbuscar.Name = "bbuscar"
        Me.bbuscar.Size = New System.Drawing.Size(26, 23)
        Me.bbuscar.TabIndex = 80
        Me.bbuscar.UseVisualStyleBackColor = True
        '
        'tcodigo
        '
        Me.tcodigo.BackgroundStyle.Class = ""
        Me.tcodigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigo.Enabled = False
        Me.tcodigo.Location = New System.Drawing.Point(457, 43)
        Me.tcodigo.Name = "tcodigo"
        Me.tcodigo.Size = New System.Drawing.Size(48, 16)
        Me.tcodigo.TabIndex = 84
        Me.tcodigo.Text = "0"
        '
        'bbuscarxcodigo
        '
        Me.bbuscarxcodigo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bbuscarxcodigo.BackgroundImage = My.Resources.Resources.buscar_23
        Me.bbuscarxcodigo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bbuscarxcodigo.FlatAppearance.BorderSize = 0
        Me.bbuscarxcodigo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscarxcodigo.Location = New System.Drawing.Point(969, 42)
        Me.bbuscarxcodigo.Name = "bbuscarxcodigo"
        Me.bbuscarxcodigo.Size = New System.Drawing.Size(16, 18)
        Me.bbuscarxcodigo.TabIndex = 80
        Me.bbuscarxcodigo.UseVisualStyleBackColor = True
        '
        'tsucursal
        '
        Me.tsucursal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tsucursal.FormattingEnabled = True
        Me.tsucursal.Items.AddRange(New Object() {"SUC1", "SUC2"})
        Me.tsucursal.Location = New System.Drawing.Point(249, 40)
        Me.tsucursal.Name = "tsucursal"
        Me.tsucursal.Size = New System.Drawing.Size(159, 21)
        Me.tsucursal.TabIndex = 4
        '
        'thasta
        '
        Me.thasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.thasta.Location = New System.Drawing.Point(132, 40)
        Me.thasta.Name = "thasta"
        Me.thasta.Size = New System.Drawing.Size(111, 20)
        Me.thasta.TabIndex = 2
        '
        'tdescripcion
        '
        Me.tdescripcion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tdescripcion.BackColor = System.Drawing.Color.White
        Me.tdescripcion.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdescripcion.Border.Class = "TextBoxBorder"
        Me.tdescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdescripcion.Border.PaddingLeft = 60
        Me.tdescripcion.Border.PaddingRight = 35
        Me.tdescripcion.Enabled = False
        Me.tdescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdescripcion.ForeColor = System.Drawing.Color.Black
        Me.tdescripcion.Location = New System.Drawing.Point(454, 40)
        Me.tdescripcion.Name = "tdescripcion"
        Me.tdescripcion.Size = New System.Drawing.Size(541, 21)
        Me.tdescripcion.TabIndex = 83
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(134, 25)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(53, 15)
        Me.LabelX2.TabIndex = 3
        Me.LabelX2.Text = "Hasta"
        '
        'tdesde
        '
        Me.tdesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tdesde.Location = New System.Drawing.Point(15, 40)
        Me.tdesde.Name = "tdesde"
        Me.tdesde.Size = New System.Drawing.Size(111, 20)
        Me.tdesde.TabIndex = 0
        '
        'lsucursales
        '
        Me.lsucursales.BackgroundStyle.Class = ""
        Me.lsucursales.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lsucursales.Location = New System.Drawing.Point(251, 24)
        Me.lsucursales.Name = "lsucursales"
        Me.lsucursales.Size = New System.Drawing.Size(226, 15)
        Me.lsucursales.TabIndex = 1
        Me.lsucursales.Text = "Sucursal"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(17, 25)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(53, 15)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "Desde"
        '
        'ttitulo
        '
        Me.ttitulo.BackgroundStyle.Class = ""
        Me.ttitulo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.ttitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttitulo.Location = New System.Drawing.Point(0, 0)
        Me.ttitulo.Name = "ttitulo"
        Me.ttitulo.PaddingLeft = 25
        Me.ttitulo.Size = New System.Drawing.Size(1025, 48)
        Me.ttitulo.TabIndex = 81
        Me.ttitulo.Text = "Productos Vendidos"
        '
        'ttotal
        '
        Me.ttotal.BackgroundStyle.Class = ""
        Me.ttotal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttotal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ttotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttotal.Location = New System.Drawing.Point(0, 456)
        Me.ttotal.Name = "ttotal"
        Me.ttotal.Size = New System.Drawing.Size(1025, 35)
        Me.ttotal.TabIndex = 82
        Me.ttotal.Text = "0.00"
        Me.ttotal.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tcontrasena
        '
        Me.tcontrasena.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcontrasena.BackColor = System.Drawing.SystemColors.Control
        Me.tcontrasena.Border.Class = "TreeColumnsHeaderKey"
        Me.tcontrasena.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcontrasena.Font = New System.Drawing.Font("Microsoft Tai Le", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcontrasena.ForeColor = System.Drawing.Color.Black
        Me.tcontrasena.Location = New System.Drawing.Point(762, 17)
        Me.tcontrasena.Name = "tcontrasena"
        Me.tcontrasena.Size = New System.Drawing.Size(251, 18)
        Me.tcontrasena.TabIndex = 92
        Me.tcontrasena.UseSystemPasswordChar = True
        Me.tcontrasena.WatermarkImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.tcontrasena.WatermarkText = "Contraseña"
        '
        'balerta
        '
        Me.balerta.Image = My.Resources.Resources.atención_25
        Me.balerta.Location = New System.Drawing.Point(991, 13)
        Me.balerta.Name = "balerta"
        Me.balerta.Size = New System.Drawing.Size(20, 20)
        Me.balerta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.balerta.TabIndex = 93
        Me.balerta.TabStop = False
        '
        'KardexTableAdapter
        '
        Me.KardexTableAdapter.ClearBeforeFill = True
        '
        'f_ventaskardex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1025, 491)
        Me.Controls.Add(Me.balerta)
        Me.Controls.Add(Me.tcontrasena)
        Me.Controls.Add(Me.gparametros)
        Me.Controls.Add(Me.ttotal)
        Me.Controls.Add(Me.ttitulo)
        Me.Controls.Add(Me.ddatos)
        Me.Name = "f_ventaskardex"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_ventaskardex"
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KardexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gparametros.ResumeLayout(False)
        CType(Me.balerta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents gparametros As System.Windows.Forms.GroupBox
    Friend WithEvents tsucursal As System.Windows.Forms.ComboBox
    Friend WithEvents thasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tdesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents lsucursales As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttitulo As DevComponents.DotNetBar.LabelX
    Friend WithEvents bbuscar As System.Windows.Forms.Button
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents KardexBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KardexTableAdapter As DTE_Pro.dteproDataSetTableAdapters.kardexTableAdapter
    Friend WithEvents ttotal As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcodigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents tdescripcion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bbuscarxcodigo As System.Windows.Forms.Button
    Friend WithEvents tcontrasena As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents balerta As System.Windows.Forms.PictureBox
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechacountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdoperacionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoinventarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CantidadDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescripcionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreciounitarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipodeventaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipodocumentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocreferenciaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MetodoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SALDOS As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
