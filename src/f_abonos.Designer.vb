<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class f_abonos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdclienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechacountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocreferenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoanteriorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AbonoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.imprimir = New System.Windows.Forms.DataGridViewImageColumn()
        Me.eliminar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.AbonosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.bdebitar = New System.Windows.Forms.Button()
        Me.babonar = New System.Windows.Forms.Button()
        Me.tcaja = New System.Windows.Forms.ComboBox()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tfecha = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.tdocumentoreferencia = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.tabono = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tsaldoanterior = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tlabelnombre = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.tidcliente = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tnombre = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AbonosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.abonosTableAdapter()
        Me.ttitulo = New DevComponents.DotNetBar.LabelX()
        Me.tefectivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tcheque = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.ttransferencia = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.totraformadepago = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ttarjeta = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.tcheque_ref = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ttransferencia_ref = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.totra_ref = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.tsaldo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tabonos = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tcargos = New DevComponents.DotNetBar.Controls.TextBoxX()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbonosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.TipoDataGridViewTextBoxColumn, Me.IdclienteDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn, Me.FechaDataGridViewTextBoxColumn, Me.FechacountDataGridViewTextBoxColumn, Me.DocreferenciaDataGridViewTextBoxColumn, Me.SaldoanteriorDataGridViewTextBoxColumn, Me.AbonoDataGridViewTextBoxColumn, Me.SaldoDataGridViewTextBoxColumn, Me.imprimir, Me.eliminar})
        Me.ddatos.DataSource = Me.AbonosBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle3
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(609, 58)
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
        Me.ddatos.RowTemplate.Height = 25
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(464, 359)
        Me.ddatos.TabIndex = 4
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'TipoDataGridViewTextBoxColumn
        '
        Me.TipoDataGridViewTextBoxColumn.DataPropertyName = "tipo"
        Me.TipoDataGridViewTextBoxColumn.HeaderText = "TIPO"
        Me.TipoDataGridViewTextBoxColumn.Name = "TipoDataGridViewTextBoxColumn"
        Me.TipoDataGridViewTextBoxColumn.Width = 50
        '
        'IdclienteDataGridViewTextBoxColumn
        '
        Me.IdclienteDataGridViewTextBoxColumn.DataPropertyName = "idcliente"
        Me.IdclienteDataGridViewTextBoxColumn.HeaderText = "iD CLIENTE"
        Me.IdclienteDataGridViewTextBoxColumn.Name = "IdclienteDataGridViewTextBoxColumn"
        Me.IdclienteDataGridViewTextBoxColumn.Visible = False
        Me.IdclienteDataGridViewTextBoxColumn.Width = 50
        '
        'NombreDataGridViewTextBoxColumn
        '
        Me.NombreDataGridViewTextBoxColumn.DataPropertyName = "nombre"
        Me.NombreDataGridViewTextBoxColumn.HeaderText = "NOMBRE"
        Me.NombreDataGridViewTextBoxColumn.Name = "NombreDataGridViewTextBoxColumn"
        Me.NombreDataGridViewTextBoxColumn.Visible = False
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
        'DocreferenciaDataGridViewTextBoxColumn
        '
        Me.DocreferenciaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DocreferenciaDataGridViewTextBoxColumn.DataPropertyName = "doc_referencia"
        Me.DocreferenciaDataGridViewTextBoxColumn.HeaderText = "DOC. REFERENCIA"
        Me.DocreferenciaDataGridViewTextBoxColumn.Name = "DocreferenciaDataGridViewTextBoxColumn"
        '
        'SaldoanteriorDataGridViewTextBoxColumn
        '
        Me.SaldoanteriorDataGridViewTextBoxColumn.DataPropertyName = "saldo_anterior"
        Me.SaldoanteriorDataGridViewTextBoxColumn.HeaderText = "saldo_anterior"
        Me.SaldoanteriorDataGridViewTextBoxColumn.Name = "SaldoanteriorDataGridViewTextBoxColumn"
        Me.SaldoanteriorDataGridViewTextBoxColumn.Visible = False
        '
        'AbonoDataGridViewTextBoxColumn
        '
        Me.AbonoDataGridViewTextBoxColumn.DataPropertyName = "abono"
        DataGridViewCellStyle5.Format = "N2"
        Me.AbonoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.AbonoDataGridViewTextBoxColumn.HeaderText = "ABONO"
        Me.AbonoDataGridViewTextBoxColumn.Name = "AbonoDataGridViewTextBoxColumn"
        Me.AbonoDataGridViewTextBoxColumn.Width = 75
        '
        'SaldoDataGridViewTextBoxColumn
        '
        Me.SaldoDataGridViewTextBoxColumn.DataPropertyName = "saldo"
        DataGridViewCellStyle6.Format = "N2"
        Me.SaldoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.SaldoDataGridViewTextBoxColumn.HeaderText = "SALDO"
        Me.SaldoDataGridViewTextBoxColumn.Name = "SaldoDataGridViewTextBoxColumn"
        Me.SaldoDataGridViewTextBoxColumn.Visible = False
        Me.SaldoDataGridViewTextBoxColumn.Width = 75
        '
        'imprimir
        '
        Me.imprimir.HeaderText = "PRINT."
        Me.imprimir.Image = My.Resources.Resources.impresora25
        Me.imprimir.Name = "imprimir"
        Me.imprimir.Width = 35
        '
        'eliminar
        '
        Me.eliminar.HeaderText = "ELIM."
        Me.eliminar.Image = My.Resources.Resources.delete25
        Me.eliminar.Name = "eliminar"
        Me.eliminar.Width = 35
        '
        'AbonosBindingSource
        '
        Me.AbonosBindingSource.DataMember = "abonos"
        Me.AbonosBindingSource.DataSource = Me.DteproDataSet
        '
        'DteproDataSet
        '
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bdebitar)
        Me.GroupBox1.Controls.Add(Me.babonar)
        Me.GroupBox1.Controls.Add(Me.tcaja)
        Me.GroupBox1.Controls.Add(Me.LabelX5)
        Me.GroupBox1.Controls.Add(Me.TextBoxX2)
        Me.GroupBox1.Controls.Add(Me.LabelX1)
        Me.GroupBox1.Controls.Add(Me.tfecha)
        Me.GroupBox1.Controls.Add(Me.TextBoxX1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 143)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(591, 79)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ingresos de Abonos"
        '
        'bdebitar
        '
        Me.bdebitar.BackColor = System.Drawing.SystemColors.Control
        Me.bdebitar.FlatAppearance.BorderSize = 0
        Me.bdebitar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bdebitar.Image = My.Resources.Resources.dineromano25
        Me.bdebitar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bdebitar.Location = New System.Drawing.Point(297, 15)
        Me.bdebitar.Name = "bdebitar"
        Me.bdebitar.Size = New System.Drawing.Size(71, 50)
        Me.bdebitar.TabIndex = 3
        Me.bdebitar.Text = "Debitar"
        Me.bdebitar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bdebitar.UseVisualStyleBackColor = False
        '
        'babonar
        '
        Me.babonar.BackColor = System.Drawing.Color.Cornsilk
        Me.babonar.FlatAppearance.BorderSize = 0
        Me.babonar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.babonar.Image = My.Resources.Resources.dineromano25
        Me.babonar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.babonar.Location = New System.Drawing.Point(374, 15)
        Me.babonar.Name = "babonar"
        Me.babonar.Size = New System.Drawing.Size(210, 50)
        Me.babonar.TabIndex = 3
        Me.babonar.Text = "Realizar Abono"
        Me.babonar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.babonar.UseVisualStyleBackColor = False
        '
        'tcaja
        '
        Me.tcaja.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tcaja.FormattingEnabled = True
        Me.tcaja.Location = New System.Drawing.Point(111, 43)
        Me.tcaja.Name = "tcaja"
        Me.tcaja.Size = New System.Drawing.Size(179, 21)
        Me.tcaja.TabIndex = 2
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(12, 46)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(65, 16)
        Me.LabelX5.TabIndex = 5
        Me.LabelX5.Text = "CAJA"
        '
        'TextBoxX2
        '
        '
        '
        '
        Me.TextBoxX2.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX2.Border.Class = "RibbonGalleryContainer"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.Border.PaddingLeft = 100
        Me.TextBoxX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX2.Location = New System.Drawing.Point(9, 42)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(282, 23)
        Me.TextBoxX2.TabIndex = 4
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(18, 19)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(45, 16)
        Me.LabelX1.TabIndex = 3
        Me.LabelX1.Text = "FECHA"
        '
        'tfecha
        '
        Me.tfecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tfecha.Location = New System.Drawing.Point(111, 17)
        Me.tfecha.Name = "tfecha"
        Me.tfecha.Size = New System.Drawing.Size(176, 20)
        Me.tfecha.TabIndex = 2
        '
        'TextBoxX1
        '
        '
        '
        '
        Me.TextBoxX1.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX1.Border.Class = "RibbonGalleryContainer"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Border.PaddingLeft = 100
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.Location = New System.Drawing.Point(9, 15)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(282, 23)
        Me.TextBoxX1.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(222, 48)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(65, 16)
        Me.LabelX2.TabIndex = 3
        Me.LabelX2.Text = "DOC. REF."
        '
        'tdocumentoreferencia
        '
        '
        '
        '
        Me.tdocumentoreferencia.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdocumentoreferencia.Border.Class = "RibbonGalleryContainer"
        Me.tdocumentoreferencia.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdocumentoreferencia.Border.PaddingLeft = 100
        Me.tdocumentoreferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdocumentoreferencia.Location = New System.Drawing.Point(219, 44)
        Me.tdocumentoreferencia.Name = "tdocumentoreferencia"
        Me.tdocumentoreferencia.Size = New System.Drawing.Size(365, 23)
        Me.tdocumentoreferencia.TabIndex = 0
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(11, 144)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(177, 34)
        Me.LabelX3.TabIndex = 3
        Me.LabelX3.Text = "Σ ABONAR $"
        '
        'tabono
        '
        Me.tabono.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.tabono.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tabono.Border.Class = "RibbonGalleryContainer"
        Me.tabono.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabono.Border.PaddingLeft = 190
        Me.tabono.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabono.Location = New System.Drawing.Point(8, 142)
        Me.tabono.Name = "tabono"
        Me.tabono.Size = New System.Drawing.Size(576, 37)
        Me.tabono.TabIndex = 1
        Me.tabono.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelX4)
        Me.GroupBox2.Controls.Add(Me.tsaldoanterior)
        Me.GroupBox2.Controls.Add(Me.tlabelnombre)
        Me.GroupBox2.Controls.Add(Me.LabelX6)
        Me.GroupBox2.Controls.Add(Me.LabelX2)
        Me.GroupBox2.Controls.Add(Me.tidcliente)
        Me.GroupBox2.Controls.Add(Me.tnombre)
        Me.GroupBox2.Controls.Add(Me.tdocumentoreferencia)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(591, 79)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos del Cliente"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(12, 48)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(65, 16)
        Me.LabelX4.TabIndex = 5
        Me.LabelX4.Text = "SALDO $"
        '
        'tsaldoanterior
        '
        '
        '
        '
        Me.tsaldoanterior.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tsaldoanterior.Border.Class = "RibbonGalleryContainer"
        Me.tsaldoanterior.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tsaldoanterior.Border.PaddingLeft = 100
        Me.tsaldoanterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsaldoanterior.Location = New System.Drawing.Point(9, 44)
        Me.tsaldoanterior.Name = "tsaldoanterior"
        Me.tsaldoanterior.ReadOnly = True
        Me.tsaldoanterior.Size = New System.Drawing.Size(207, 23)
        Me.tsaldoanterior.TabIndex = 4
        '
        'tlabelnombre
        '
        Me.tlabelnombre.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.tlabelnombre.BackgroundStyle.Class = ""
        Me.tlabelnombre.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tlabelnombre.Location = New System.Drawing.Point(222, 19)
        Me.tlabelnombre.Name = "tlabelnombre"
        Me.tlabelnombre.Size = New System.Drawing.Size(65, 16)
        Me.tlabelnombre.TabIndex = 3
        Me.tlabelnombre.Text = "NOMBRE"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(18, 19)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(59, 16)
        Me.LabelX6.TabIndex = 3
        Me.LabelX6.Text = "iD Cliente"
        '
        'tidcliente
        '
        '
        '
        '
        Me.tidcliente.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tidcliente.Border.Class = "RibbonGalleryContainer"
        Me.tidcliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tidcliente.Border.PaddingLeft = 100
        Me.tidcliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tidcliente.Location = New System.Drawing.Point(9, 15)
        Me.tidcliente.Name = "tidcliente"
        Me.tidcliente.ReadOnly = True
        Me.tidcliente.Size = New System.Drawing.Size(207, 23)
        Me.tidcliente.TabIndex = 1
        '
        'tnombre
        '
        '
        '
        '
        Me.tnombre.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tnombre.Border.Class = "RibbonGalleryContainer"
        Me.tnombre.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnombre.Border.PaddingLeft = 100
        Me.tnombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnombre.Location = New System.Drawing.Point(219, 15)
        Me.tnombre.Name = "tnombre"
        Me.tnombre.ReadOnly = True
        Me.tnombre.Size = New System.Drawing.Size(366, 23)
        Me.tnombre.TabIndex = 1
        '
        'AbonosTableAdapter
        '
        Me.AbonosTableAdapter.ClearBeforeFill = True
        '
        'ttitulo
        '
        Me.ttitulo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttitulo.BackgroundStyle.Class = ""
        Me.ttitulo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.ttitulo.Font = New System.Drawing.Font("Segoe UI Semilight", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttitulo.Location = New System.Drawing.Point(0, 0)
        Me.ttitulo.Name = "ttitulo"
        Me.ttitulo.Size = New System.Drawing.Size(1085, 52)
        Me.ttitulo.TabIndex = 16
        Me.ttitulo.Text = "LabelX7"
        Me.ttitulo.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tefectivo
        '
        Me.tefectivo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tefectivo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tefectivo.Border.Class = "TextBoxBorder"
        Me.tefectivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tefectivo.Border.PaddingLeft = 70
        Me.tefectivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tefectivo.ForeColor = System.Drawing.Color.Black
        Me.tefectivo.Location = New System.Drawing.Point(9, 19)
        Me.tefectivo.Name = "tefectivo"
        Me.tefectivo.Size = New System.Drawing.Size(278, 26)
        Me.tefectivo.TabIndex = 10
        '
        'tcheque
        '
        Me.tcheque.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcheque.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcheque.Border.Class = "TextBoxBorder"
        Me.tcheque.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcheque.Border.PaddingLeft = 70
        Me.tcheque.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcheque.ForeColor = System.Drawing.Color.Black
        Me.tcheque.Location = New System.Drawing.Point(8, 51)
        Me.tcheque.Name = "tcheque"
        Me.tcheque.Size = New System.Drawing.Size(194, 26)
        Me.tcheque.TabIndex = 12
        '
        'LabelX14
        '
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(15, 22)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(56, 20)
        Me.LabelX14.TabIndex = 11
        Me.LabelX14.Text = "EFECTIVO"
        '
        'LabelX17
        '
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(14, 54)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(56, 20)
        Me.LabelX17.TabIndex = 11
        Me.LabelX17.Text = "CHEQUE"
        '
        'ttransferencia
        '
        Me.ttransferencia.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttransferencia.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttransferencia.Border.Class = "TextBoxBorder"
        Me.ttransferencia.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttransferencia.Border.PaddingLeft = 70
        Me.ttransferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttransferencia.ForeColor = System.Drawing.Color.Black
        Me.ttransferencia.Location = New System.Drawing.Point(8, 80)
        Me.ttransferencia.Name = "ttransferencia"
        Me.ttransferencia.Size = New System.Drawing.Size(194, 26)
        Me.ttransferencia.TabIndex = 14
        '
        'totraformadepago
        '
        Me.totraformadepago.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.totraformadepago.Border.BackColor = System.Drawing.SystemColors.Control
        Me.totraformadepago.Border.Class = "TextBoxBorder"
        Me.totraformadepago.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totraformadepago.Border.PaddingLeft = 70
        Me.totraformadepago.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totraformadepago.ForeColor = System.Drawing.Color.Black
        Me.totraformadepago.Location = New System.Drawing.Point(8, 110)
        Me.totraformadepago.Name = "totraformadepago"
        Me.totraformadepago.Size = New System.Drawing.Size(194, 26)
        Me.totraformadepago.TabIndex = 16
        '
        'ttarjeta
        '
        Me.ttarjeta.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttarjeta.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttarjeta.Border.Class = "TextBoxBorder"
        Me.ttarjeta.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttarjeta.Border.PaddingLeft = 70
        Me.ttarjeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttarjeta.ForeColor = System.Drawing.Color.Black
        Me.ttarjeta.Location = New System.Drawing.Point(306, 19)
        Me.ttarjeta.Name = "ttarjeta"
        Me.ttarjeta.Size = New System.Drawing.Size(278, 26)
        Me.ttarjeta.TabIndex = 11
        '
        'LabelX18
        '
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(14, 83)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(56, 20)
        Me.LabelX18.TabIndex = 13
        Me.LabelX18.Text = "TRANS."
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(14, 113)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(56, 20)
        Me.LabelX12.TabIndex = 13
        Me.LabelX12.Text = "OTROS"
        '
        'LabelX19
        '
        '
        '
        '
        Me.LabelX19.BackgroundStyle.Class = ""
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(312, 22)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(56, 20)
        Me.LabelX19.TabIndex = 13
        Me.LabelX19.Text = "TARJETA"
        '
        'tcheque_ref
        '
        Me.tcheque_ref.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcheque_ref.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcheque_ref.Border.Class = "TextBoxBorder"
        Me.tcheque_ref.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcheque_ref.Border.PaddingLeft = 70
        Me.tcheque_ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcheque_ref.ForeColor = System.Drawing.Color.Black
        Me.tcheque_ref.Location = New System.Drawing.Point(208, 51)
        Me.tcheque_ref.Name = "tcheque_ref"
        Me.tcheque_ref.Size = New System.Drawing.Size(376, 26)
        Me.tcheque_ref.TabIndex = 13
        '
        'ttransferencia_ref
        '
        Me.ttransferencia_ref.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttransferencia_ref.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttransferencia_ref.Border.Class = "TextBoxBorder"
        Me.ttransferencia_ref.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttransferencia_ref.Border.PaddingLeft = 70
        Me.ttransferencia_ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttransferencia_ref.ForeColor = System.Drawing.Color.Black
        Me.ttransferencia_ref.Location = New System.Drawing.Point(208, 80)
        Me.ttransferencia_ref.Name = "ttransferencia_ref"
        Me.ttransferencia_ref.Size = New System.Drawing.Size(376, 26)
        Me.ttransferencia_ref.TabIndex = 15
        '
        'LabelX20
        '
        '
        '
        '
        Me.LabelX20.BackgroundStyle.Class = ""
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(214, 54)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(56, 20)
        Me.LabelX20.TabIndex = 15
        Me.LabelX20.Text = "REF. CH."
        '
        'LabelX21
        '
        '
        '
        '
        Me.LabelX21.BackgroundStyle.Class = ""
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(214, 83)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(56, 20)
        Me.LabelX21.TabIndex = 15
        Me.LabelX21.Text = "REF. TRA."
        '
        'totra_ref
        '
        Me.totra_ref.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.totra_ref.Border.BackColor = System.Drawing.SystemColors.Control
        Me.totra_ref.Border.Class = "TextBoxBorder"
        Me.totra_ref.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totra_ref.Border.PaddingLeft = 70
        Me.totra_ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totra_ref.ForeColor = System.Drawing.Color.Black
        Me.totra_ref.Location = New System.Drawing.Point(208, 110)
        Me.totra_ref.Name = "totra_ref"
        Me.totra_ref.Size = New System.Drawing.Size(376, 26)
        Me.totra_ref.TabIndex = 17
        '
        'LabelX23
        '
        '
        '
        '
        Me.LabelX23.BackgroundStyle.Class = ""
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(214, 113)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(56, 20)
        Me.LabelX23.TabIndex = 22
        Me.LabelX23.Text = "REF. OTR."
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LabelX23)
        Me.GroupBox5.Controls.Add(Me.totra_ref)
        Me.GroupBox5.Controls.Add(Me.LabelX21)
        Me.GroupBox5.Controls.Add(Me.LabelX20)
        Me.GroupBox5.Controls.Add(Me.LabelX3)
        Me.GroupBox5.Controls.Add(Me.ttransferencia_ref)
        Me.GroupBox5.Controls.Add(Me.tcheque_ref)
        Me.GroupBox5.Controls.Add(Me.LabelX19)
        Me.GroupBox5.Controls.Add(Me.LabelX12)
        Me.GroupBox5.Controls.Add(Me.LabelX18)
        Me.GroupBox5.Controls.Add(Me.tabono)
        Me.GroupBox5.Controls.Add(Me.ttarjeta)
        Me.GroupBox5.Controls.Add(Me.totraformadepago)
        Me.GroupBox5.Controls.Add(Me.ttransferencia)
        Me.GroupBox5.Controls.Add(Me.LabelX17)
        Me.GroupBox5.Controls.Add(Me.LabelX14)
        Me.GroupBox5.Controls.Add(Me.tcheque)
        Me.GroupBox5.Controls.Add(Me.tefectivo)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 228)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(591, 189)
        Me.GroupBox5.TabIndex = 24
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "FORMAS DE PAGO Y OTRAS ESPECIFICACIONES"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelX9)
        Me.GroupBox3.Controls.Add(Me.LabelX8)
        Me.GroupBox3.Controls.Add(Me.LabelX7)
        Me.GroupBox3.Controls.Add(Me.tsaldo)
        Me.GroupBox3.Controls.Add(Me.tabonos)
        Me.GroupBox3.Controls.Add(Me.tcargos)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(12, 460)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(235, 104)
        Me.GroupBox3.TabIndex = 25
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Datos Genales de CXC"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(18, 75)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(59, 16)
        Me.LabelX9.TabIndex = 5
        Me.LabelX9.Text = "Saldo"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(18, 49)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(59, 16)
        Me.LabelX8.TabIndex = 5
        Me.LabelX8.Text = "Abonos R."
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(18, 23)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(59, 16)
        Me.LabelX7.TabIndex = 5
        Me.LabelX7.Text = "Cargos"
        '
        'tsaldo
        '
        '
        '
        '
        Me.tsaldo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tsaldo.Border.Class = "RibbonGalleryContainer"
        Me.tsaldo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tsaldo.Border.PaddingLeft = 100
        Me.tsaldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsaldo.Location = New System.Drawing.Point(9, 71)
        Me.tsaldo.Name = "tsaldo"
        Me.tsaldo.Size = New System.Drawing.Size(207, 23)
        Me.tsaldo.TabIndex = 4
        '
        'tabonos
        '
        '
        '
        '
        Me.tabonos.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tabonos.Border.Class = "RibbonGalleryContainer"
        Me.tabonos.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabonos.Border.PaddingLeft = 100
        Me.tabonos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabonos.Location = New System.Drawing.Point(9, 45)
        Me.tabonos.Name = "tabonos"
        Me.tabonos.Size = New System.Drawing.Size(207, 23)
        Me.tabonos.TabIndex = 4
        '
        'tcargos
        '
        '
        '
        '
        Me.tcargos.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcargos.Border.Class = "RibbonGalleryContainer"
        Me.tcargos.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcargos.Border.PaddingLeft = 100
        Me.tcargos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcargos.Location = New System.Drawing.Point(9, 19)
        Me.tcargos.Name = "tcargos"
        Me.tcargos.Size = New System.Drawing.Size(207, 23)
        Me.tcargos.TabIndex = 4
        '
        'f_abonos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1085, 438)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.ttitulo)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ddatos)
        Me.Name = "f_abonos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_abonos"
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbonosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents babonar As System.Windows.Forms.Button
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tfecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdocumentoreferencia As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tsaldoanterior As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tlabelnombre As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tidcliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tnombre As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabono As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents AbonosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AbonosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.abonosTableAdapter
    Friend WithEvents tcaja As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ttitulo As DevComponents.DotNetBar.LabelX
    Friend WithEvents tefectivo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcheque As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttransferencia As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents totraformadepago As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ttarjeta As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcheque_ref As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ttransferencia_ref As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents totra_ref As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tsaldo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tabonos As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcargos As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdclienteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechacountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocreferenciaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoanteriorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AbonoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents imprimir As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents eliminar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bdebitar As System.Windows.Forms.Button
End Class
