<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_productos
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tbuscar = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bbuscar = New System.Windows.Forms.Button()
        Me.bguardar = New DevComponents.DotNetBar.ButtonX()
        Me.bbuscarlineas = New System.Windows.Forms.Button()
        Me.tlinea = New System.Windows.Forms.ComboBox()
        Me.tcontrasena = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ProductosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.productosTableAdapter()
        Me.balerta = New System.Windows.Forms.PictureBox()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.tipodeventa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.comandar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ceditar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.kardex = New System.Windows.Forms.DataGridViewImageColumn()
        Me.eliminar = New System.Windows.Forms.DataGridViewImageColumn()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.balerta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.ddatos.AutoGenerateColumns = False
        Me.ddatos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ddatos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ddatos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.ddatos.ColumnHeadersHeight = 35
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.CodigoDataGridViewTextBoxColumn, Me.DescripcionDataGridViewTextBoxColumn, Me.UmDataGridViewTextBoxColumn, Me.UmcodigoDataGridViewTextBoxColumn, Me.LineaDataGridViewTextBoxColumn, Me.ProveedorDataGridViewTextBoxColumn, Me.UltimacompraDataGridViewTextBoxColumn, Me.UltimacompracountDataGridViewTextBoxColumn, Me.CostoDataGridViewTextBoxColumn, Me.P1DataGridViewTextBoxColumn, Me.P2DataGridViewTextBoxColumn, Me.P3DataGridViewTextBoxColumn, Me.SaldoiDataGridViewTextBoxColumn, Me.E1DataGridViewTextBoxColumn, Me.E2DataGridViewTextBoxColumn, Me.E3DataGridViewTextBoxColumn, Me.E4DataGridViewTextBoxColumn, Me.E5DataGridViewTextBoxColumn, Me.e6, Me.e7, Me.e8, Me.e9, Me.e10, Me.tipodeventa, Me.comandar, Me.Column1, Me.ceditar, Me.kardex, Me.eliminar})
        Me.ddatos.DataSource = Me.ProductosBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Lime
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle8
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(12, 105)
        Me.ddatos.Name = "ddatos"
        Me.ddatos.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 30
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(1008, 478)
        Me.ddatos.TabIndex = 11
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
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(18, 68)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(90, 20)
        Me.LabelX1.TabIndex = 75
        Me.LabelX1.Text = "DESCRIPCION"
        '
        'tbuscar
        '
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
        Me.tbuscar.Location = New System.Drawing.Point(12, 66)
        Me.tbuscar.Name = "tbuscar"
        Me.tbuscar.Size = New System.Drawing.Size(743, 26)
        Me.tbuscar.TabIndex = 74
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "+"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.guardar_x23
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 30
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "EDIT"
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.edit_25
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Width = 30
        '
        'bbuscar
        '
        Me.bbuscar.FlatAppearance.BorderSize = 0
        Me.bbuscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscar.Image = My.Resources.Resources.seleccionar_mano_23
        Me.bbuscar.Location = New System.Drawing.Point(725, 68)
        Me.bbuscar.Name = "bbuscar"
        Me.bbuscar.Size = New System.Drawing.Size(26, 23)
        Me.bbuscar.TabIndex = 76
        Me.bbuscar.UseVisualStyleBackColor = True
        '
        'bguardar
        '
        Me.bguardar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bguardar.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.bguardar.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.bguardar.Font = New System.Drawing.Font("Microsoft Tai Le", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bguardar.Image = My.Resources.Resources.guardar_x23
        Me.bguardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.bguardar.Location = New System.Drawing.Point(12, 11)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(130, 48)
        Me.bguardar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.bguardar.TabIndex = 12
        Me.bguardar.Text = "Registrar Nuevo Producto"
        Me.bguardar.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'bbuscarlineas
        '
        Me.bbuscarlineas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bbuscarlineas.FlatAppearance.BorderSize = 0
        Me.bbuscarlineas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscarlineas.Image = My.Resources.Resources.seleccionar_mano_23
        Me.bbuscarlineas.Location = New System.Drawing.Point(984, 67)
        Me.bbuscarlineas.Name = "bbuscarlineas"
        Me.bbuscarlineas.Size = New System.Drawing.Size(26, 26)
        Me.bbuscarlineas.TabIndex = 90
        Me.bbuscarlineas.UseVisualStyleBackColor = True
        '
        'tlinea
        '
        Me.tlinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlinea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tlinea.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tlinea.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tlinea.FormattingEnabled = True
        Me.tlinea.Location = New System.Drawing.Point(761, 68)
        Me.tlinea.Name = "tlinea"
        Me.tlinea.Size = New System.Drawing.Size(248, 24)
        Me.tlinea.TabIndex = 89
        '
        'tcontrasena
        '
        Me.tcontrasena.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcontrasena.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcontrasena.Border.Class = "TreeColumnsHeaderKey"
        Me.tcontrasena.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcontrasena.Font = New System.Drawing.Font("Microsoft Tai Le", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcontrasena.ForeColor = System.Drawing.Color.Black
        Me.tcontrasena.Location = New System.Drawing.Point(761, 12)
        Me.tcontrasena.Name = "tcontrasena"
        Me.tcontrasena.Size = New System.Drawing.Size(251, 18)
        Me.tcontrasena.TabIndex = 91
        Me.tcontrasena.UseSystemPasswordChar = True
        Me.tcontrasena.WatermarkImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.tcontrasena.WatermarkText = "Contraseña"
        '
        'ProductosTableAdapter
        '
        Me.ProductosTableAdapter.ClearBeforeFill = True
        '
        'balerta
        '
        Me.balerta.Image = My.Resources.Resources.atención_25
        Me.balerta.Location = New System.Drawing.Point(989, 10)
        Me.balerta.Name = "balerta"
        Me.balerta.Size = New System.Drawing.Size(20, 20)
        Me.balerta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.balerta.TabIndex = 94
        Me.balerta.TabStop = False
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        Me.IdDataGridViewTextBoxColumn.Width = 50
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "CODIGO"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        Me.CodigoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodigoDataGridViewTextBoxColumn.Width = 75
        '
        'DescripcionDataGridViewTextBoxColumn
        '
        Me.DescripcionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DescripcionDataGridViewTextBoxColumn.DataPropertyName = "descripcion"
        Me.DescripcionDataGridViewTextBoxColumn.HeaderText = "DESCRIPCION"
        Me.DescripcionDataGridViewTextBoxColumn.Name = "DescripcionDataGridViewTextBoxColumn"
        Me.DescripcionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UmDataGridViewTextBoxColumn
        '
        Me.UmDataGridViewTextBoxColumn.DataPropertyName = "um"
        Me.UmDataGridViewTextBoxColumn.HeaderText = "UM"
        Me.UmDataGridViewTextBoxColumn.Name = "UmDataGridViewTextBoxColumn"
        Me.UmDataGridViewTextBoxColumn.ReadOnly = True
        Me.UmDataGridViewTextBoxColumn.Visible = False
        '
        'UmcodigoDataGridViewTextBoxColumn
        '
        Me.UmcodigoDataGridViewTextBoxColumn.DataPropertyName = "um_codigo"
        Me.UmcodigoDataGridViewTextBoxColumn.HeaderText = "um_codigo"
        Me.UmcodigoDataGridViewTextBoxColumn.Name = "UmcodigoDataGridViewTextBoxColumn"
        Me.UmcodigoDataGridViewTextBoxColumn.ReadOnly = True
        Me.UmcodigoDataGridViewTextBoxColumn.Visible = False
        '
        'LineaDataGridViewTextBoxColumn
        '
        Me.LineaDataGridViewTextBoxColumn.DataPropertyName = "linea"
        Me.LineaDataGridViewTextBoxColumn.HeaderText = "LINEA"
        Me.LineaDataGridViewTextBoxColumn.Name = "LineaDataGridViewTextBoxColumn"
        Me.LineaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProveedorDataGridViewTextBoxColumn
        '
        Me.ProveedorDataGridViewTextBoxColumn.DataPropertyName = "proveedor"
        Me.ProveedorDataGridViewTextBoxColumn.HeaderText = "proveedor"
        Me.ProveedorDataGridViewTextBoxColumn.Name = "ProveedorDataGridViewTextBoxColumn"
        Me.ProveedorDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProveedorDataGridViewTextBoxColumn.Visible = False
        '
        'UltimacompraDataGridViewTextBoxColumn
        '
        Me.UltimacompraDataGridViewTextBoxColumn.DataPropertyName = "ultimacompra"
        Me.UltimacompraDataGridViewTextBoxColumn.HeaderText = "ultimacompra"
        Me.UltimacompraDataGridViewTextBoxColumn.Name = "UltimacompraDataGridViewTextBoxColumn"
        Me.UltimacompraDataGridViewTextBoxColumn.ReadOnly = True
        Me.UltimacompraDataGridViewTextBoxColumn.Visible = False
        '
        'UltimacompracountDataGridViewTextBoxColumn
        '
        Me.UltimacompracountDataGridViewTextBoxColumn.DataPropertyName = "ultimacompra_count"
        Me.UltimacompracountDataGridViewTextBoxColumn.HeaderText = "ultimacompra_count"
        Me.UltimacompracountDataGridViewTextBoxColumn.Name = "UltimacompracountDataGridViewTextBoxColumn"
        Me.UltimacompracountDataGridViewTextBoxColumn.ReadOnly = True
        Me.UltimacompracountDataGridViewTextBoxColumn.Visible = False
        '
        'CostoDataGridViewTextBoxColumn
        '
        Me.CostoDataGridViewTextBoxColumn.DataPropertyName = "costo"
        Me.CostoDataGridViewTextBoxColumn.HeaderText = "costo"
        Me.CostoDataGridViewTextBoxColumn.Name = "CostoDataGridViewTextBoxColumn"
        Me.CostoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CostoDataGridViewTextBoxColumn.Visible = False
        Me.CostoDataGridViewTextBoxColumn.Width = 50
        '
        'P1DataGridViewTextBoxColumn
        '
        Me.P1DataGridViewTextBoxColumn.DataPropertyName = "p1"
        Me.P1DataGridViewTextBoxColumn.HeaderText = "P1"
        Me.P1DataGridViewTextBoxColumn.Name = "P1DataGridViewTextBoxColumn"
        Me.P1DataGridViewTextBoxColumn.ReadOnly = True
        Me.P1DataGridViewTextBoxColumn.Width = 50
        '
        'P2DataGridViewTextBoxColumn
        '
        Me.P2DataGridViewTextBoxColumn.DataPropertyName = "p2"
        Me.P2DataGridViewTextBoxColumn.HeaderText = "P2"
        Me.P2DataGridViewTextBoxColumn.Name = "P2DataGridViewTextBoxColumn"
        Me.P2DataGridViewTextBoxColumn.ReadOnly = True
        Me.P2DataGridViewTextBoxColumn.Width = 50
        '
        'P3DataGridViewTextBoxColumn
        '
        Me.P3DataGridViewTextBoxColumn.DataPropertyName = "p3"
        Me.P3DataGridViewTextBoxColumn.HeaderText = "P3"
        Me.P3DataGridViewTextBoxColumn.Name = "P3DataGridViewTextBoxColumn"
        Me.P3DataGridViewTextBoxColumn.ReadOnly = True
        Me.P3DataGridViewTextBoxColumn.Width = 50
        '
        'SaldoiDataGridViewTextBoxColumn
        '
        Me.SaldoiDataGridViewTextBoxColumn.DataPropertyName = "saldoi"
        Me.SaldoiDataGridViewTextBoxColumn.HeaderText = "saldoi"
        Me.SaldoiDataGridViewTextBoxColumn.Name = "SaldoiDataGridViewTextBoxColumn"
        Me.SaldoiDataGridViewTextBoxColumn.ReadOnly = True
        Me.SaldoiDataGridViewTextBoxColumn.Visible = False
        '
        'E1DataGridViewTextBoxColumn
        '
        Me.E1DataGridViewTextBoxColumn.DataPropertyName = "e1"
        Me.E1DataGridViewTextBoxColumn.HeaderText = "SUC1"
        Me.E1DataGridViewTextBoxColumn.Name = "E1DataGridViewTextBoxColumn"
        Me.E1DataGridViewTextBoxColumn.ReadOnly = True
        Me.E1DataGridViewTextBoxColumn.Width = 50
        '
        'E2DataGridViewTextBoxColumn
        '
        Me.E2DataGridViewTextBoxColumn.DataPropertyName = "e2"
        Me.E2DataGridViewTextBoxColumn.HeaderText = "SUC2"
        Me.E2DataGridViewTextBoxColumn.Name = "E2DataGridViewTextBoxColumn"
        Me.E2DataGridViewTextBoxColumn.ReadOnly = True
        Me.E2DataGridViewTextBoxColumn.Visible = False
        Me.E2DataGridViewTextBoxColumn.Width = 50
        '
        'E3DataGridViewTextBoxColumn
        '
        Me.E3DataGridViewTextBoxColumn.DataPropertyName = "e3"
        Me.E3DataGridViewTextBoxColumn.HeaderText = "e3"
        Me.E3DataGridViewTextBoxColumn.Name = "E3DataGridViewTextBoxColumn"
        Me.E3DataGridViewTextBoxColumn.ReadOnly = True
        Me.E3DataGridViewTextBoxColumn.Visible = False
        Me.E3DataGridViewTextBoxColumn.Width = 50
        '
        'E4DataGridViewTextBoxColumn
        '
        Me.E4DataGridViewTextBoxColumn.DataPropertyName = "e4"
        Me.E4DataGridViewTextBoxColumn.HeaderText = "e4"
        Me.E4DataGridViewTextBoxColumn.Name = "E4DataGridViewTextBoxColumn"
        Me.E4DataGridViewTextBoxColumn.ReadOnly = True
        Me.E4DataGridViewTextBoxColumn.Visible = False
        Me.E4DataGridViewTextBoxColumn.Width = 50
        '
        'E5DataGridViewTextBoxColumn
        '
        Me.E5DataGridViewTextBoxColumn.DataPropertyName = "e5"
        Me.E5DataGridViewTextBoxColumn.HeaderText = "e5"
        Me.E5DataGridViewTextBoxColumn.Name = "E5DataGridViewTextBoxColumn"
        Me.E5DataGridViewTextBoxColumn.ReadOnly = True
        Me.E5DataGridViewTextBoxColumn.Visible = False
        Me.E5DataGridViewTextBoxColumn.Width = 50
        '
        'e6
        '
        Me.e6.DataPropertyName = "e6"
        Me.e6.HeaderText = "e6"
        Me.e6.Name = "e6"
        Me.e6.ReadOnly = True
        Me.e6.Visible = False
        Me.e6.Width = 50
        '
        'e7
        '
        Me.e7.DataPropertyName = "e7"
        Me.e7.HeaderText = "e7"
        Me.e7.Name = "e7"
        Me.e7.ReadOnly = True
        Me.e7.Visible = False
        Me.e7.Width = 50
        '
        'e8
        '
        Me.e8.DataPropertyName = "e8"
        Me.e8.HeaderText = "e8"
        Me.e8.Name = "e8"
        Me.e8.ReadOnly = True
        Me.e8.Visible = False
        Me.e8.Width = 50
        '
        'e9
        '
        Me.e9.DataPropertyName = "e9"
        Me.e9.HeaderText = "e9"
        Me.e9.Name = "e9"
        Me.e9.ReadOnly = True
        Me.e9.Visible = False
        Me.e9.Width = 50
        '
        'e10
        '
        Me.e10.DataPropertyName = "e10"
        Me.e10.HeaderText = "e10"
        Me.e10.Name = "e10"
        Me.e10.ReadOnly = True
        Me.e10.Visible = False
        Me.e10.Width = 50
        '
        'tipodeventa
        '
        Me.tipodeventa.DataPropertyName = "tipodeventa"
        Me.tipodeventa.FillWeight = 70.0!
        Me.tipodeventa.HeaderText = "TIPO VENTA"
        Me.tipodeventa.Name = "tipodeventa"
        Me.tipodeventa.ReadOnly = True
        Me.tipodeventa.Width = 70
        '
        'comandar
        '
        Me.comandar.DataPropertyName = "comandar"
        Me.comandar.HeaderText = "COM."
        Me.comandar.Name = "comandar"
        Me.comandar.ReadOnly = True
        Me.comandar.Width = 60
        '
        'Column1
        '
        Me.Column1.HeaderText = "+"
        Me.Column1.Image = My.Resources.Resources.guardar_x23
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 30
        '
        'ceditar
        '
        Me.ceditar.HeaderText = "EDIT"
        Me.ceditar.Image = My.Resources.Resources.edit_25
        Me.ceditar.Name = "ceditar"
        Me.ceditar.ReadOnly = True
        Me.ceditar.Width = 30
        '
        'kardex
        '
        Me.kardex.HeaderText = "KADX"
        Me.kardex.Image = My.Resources.Resources.kardex25
        Me.kardex.Name = "kardex"
        Me.kardex.ReadOnly = True
        Me.kardex.Width = 30
        '
        'eliminar
        '
        Me.eliminar.HeaderText = "ELM."
        Me.eliminar.Image = My.Resources.Resources.delete25
        Me.eliminar.Name = "eliminar"
        Me.eliminar.ReadOnly = True
        Me.eliminar.Width = 30
        '
        'f_productos
        '
        Me.AcceptButton = Me.bbuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 600)
        Me.Controls.Add(Me.balerta)
        Me.Controls.Add(Me.tcontrasena)
        Me.Controls.Add(Me.bbuscarlineas)
        Me.Controls.Add(Me.tlinea)
        Me.Controls.Add(Me.bbuscar)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.tbuscar)
        Me.Controls.Add(Me.bguardar)
        Me.Controls.Add(Me.ddatos)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f_productos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_productos"
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.balerta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.productosTableAdapter
    Friend WithEvents bguardar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tbuscar As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bbuscar As System.Windows.Forms.Button
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bbuscarlineas As System.Windows.Forms.Button
    Friend WithEvents tlinea As System.Windows.Forms.ComboBox
    Friend WithEvents tcontrasena As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents balerta As System.Windows.Forms.PictureBox
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents tipodeventa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents comandar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ceditar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents kardex As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents eliminar As System.Windows.Forms.DataGridViewImageColumn
End Class
