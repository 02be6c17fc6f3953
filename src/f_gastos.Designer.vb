<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_gastos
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tfecha = New System.Windows.Forms.DateTimePicker()
        Me.bguardar = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.bnuevo = New DevComponents.DotNetBar.ButtonX()
        Me.tvalor = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.treferencia = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdescripcion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.tcajatexto = New System.Windows.Forms.ComboBox()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tsucursal = New System.Windows.Forms.ComboBox()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.tcontrasena = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tcaja = New System.Windows.Forms.ComboBox()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechacountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CajaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CajanombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SucursalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescripcionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReferenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eliminar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.GastosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.GastosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.gastosTableAdapter()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.thasta = New System.Windows.Forms.DateTimePicker()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.tdesde = New System.Windows.Forms.DateTimePicker()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.bbuscar = New System.Windows.Forms.Button()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.tbuscar = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tsucursalbuscar = New System.Windows.Forms.ComboBox()
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tsuma = New DevComponents.DotNetBar.LabelX()
        Me.tcontrasenaadmin = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GastosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tfecha)
        Me.GroupBox2.Controls.Add(Me.bguardar)
        Me.GroupBox2.Controls.Add(Me.LabelX2)
        Me.GroupBox2.Controls.Add(Me.bnuevo)
        Me.GroupBox2.Controls.Add(Me.tvalor)
        Me.GroupBox2.Controls.Add(Me.LabelX7)
        Me.GroupBox2.Controls.Add(Me.LabelX1)
        Me.GroupBox2.Controls.Add(Me.LabelX4)
        Me.GroupBox2.Controls.Add(Me.TextBoxX5)
        Me.GroupBox2.Controls.Add(Me.treferencia)
        Me.GroupBox2.Controls.Add(Me.tdescripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(354, 142)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ingresos de Gastos"
        '
        'tfecha
        '
        Me.tfecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tfecha.Location = New System.Drawing.Point(108, 80)
        Me.tfecha.Name = "tfecha"
        Me.tfecha.Size = New System.Drawing.Size(230, 22)
        Me.tfecha.TabIndex = 4
        '
        'bguardar
        '
        Me.bguardar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bguardar.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.bguardar.Location = New System.Drawing.Point(215, 110)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(64, 24)
        Me.bguardar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.bguardar.TabIndex = 5
        Me.bguardar.Text = "Guardar"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(12, 111)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(86, 20)
        Me.LabelX2.TabIndex = 13
        Me.LabelX2.Text = "VALOR"
        '
        'bnuevo
        '
        Me.bnuevo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bnuevo.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.bnuevo.Location = New System.Drawing.Point(285, 110)
        Me.bnuevo.Name = "bnuevo"
        Me.bnuevo.Size = New System.Drawing.Size(53, 24)
        Me.bnuevo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.bnuevo.TabIndex = 6
        Me.bnuevo.Text = "Nuevo"
        '
        'tvalor
        '
        Me.tvalor.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tvalor.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tvalor.Border.Class = "TextBoxBorder"
        Me.tvalor.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tvalor.Border.PaddingLeft = 100
        Me.tvalor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvalor.ForeColor = System.Drawing.Color.Black
        Me.tvalor.Location = New System.Drawing.Point(6, 108)
        Me.tvalor.Name = "tvalor"
        Me.tvalor.Size = New System.Drawing.Size(203, 26)
        Me.tvalor.TabIndex = 3
        Me.tvalor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(13, 82)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(145, 20)
        Me.LabelX7.TabIndex = 13
        Me.LabelX7.Text = "FECHA"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 52)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(86, 20)
        Me.LabelX1.TabIndex = 13
        Me.LabelX1.Text = "REF. DOC."
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(12, 22)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(86, 20)
        Me.LabelX4.TabIndex = 13
        Me.LabelX4.Text = "DESCRIPCION"
        '
        'TextBoxX5
        '
        Me.TextBoxX5.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX5.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX5.Border.Class = "TextBoxBorder"
        Me.TextBoxX5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX5.Border.PaddingLeft = 100
        Me.TextBoxX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX5.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX5.Location = New System.Drawing.Point(7, 78)
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.Size = New System.Drawing.Size(331, 26)
        Me.TextBoxX5.TabIndex = 2
        Me.TextBoxX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'treferencia
        '
        Me.treferencia.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.treferencia.Border.BackColor = System.Drawing.SystemColors.Control
        Me.treferencia.Border.Class = "TextBoxBorder"
        Me.treferencia.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.treferencia.Border.PaddingLeft = 100
        Me.treferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.treferencia.ForeColor = System.Drawing.Color.Black
        Me.treferencia.Location = New System.Drawing.Point(6, 48)
        Me.treferencia.Name = "treferencia"
        Me.treferencia.Size = New System.Drawing.Size(332, 26)
        Me.treferencia.TabIndex = 2
        Me.treferencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tdescripcion
        '
        Me.tdescripcion.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tdescripcion.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdescripcion.Border.Class = "TextBoxBorder"
        Me.tdescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdescripcion.Border.PaddingLeft = 100
        Me.tdescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdescripcion.ForeColor = System.Drawing.Color.Black
        Me.tdescripcion.Location = New System.Drawing.Point(6, 18)
        Me.tdescripcion.Name = "tdescripcion"
        Me.tdescripcion.Size = New System.Drawing.Size(332, 26)
        Me.tdescripcion.TabIndex = 1
        Me.tdescripcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(13, 28)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(62, 20)
        Me.LabelX5.TabIndex = 13
        Me.LabelX5.Text = "CAJA"
        '
        'tcajatexto
        '
        Me.tcajatexto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tcajatexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tcajatexto.FormattingEnabled = True
        Me.tcajatexto.Location = New System.Drawing.Point(106, 26)
        Me.tcajatexto.Name = "tcajatexto"
        Me.tcajatexto.Size = New System.Drawing.Size(232, 24)
        Me.tcajatexto.TabIndex = 3
        '
        'TextBoxX1
        '
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX1.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Border.PaddingLeft = 100
        Me.TextBoxX1.Border.PaddingRight = 25
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(7, 25)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(331, 26)
        Me.TextBoxX1.TabIndex = 12
        '
        'TextBoxX3
        '
        Me.TextBoxX3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX3.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX3.Border.PaddingLeft = 100
        Me.TextBoxX3.Border.PaddingRight = 25
        Me.TextBoxX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX3.Location = New System.Drawing.Point(7, 54)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.Size = New System.Drawing.Size(331, 26)
        Me.TextBoxX3.TabIndex = 12
        '
        'tsucursal
        '
        Me.tsucursal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tsucursal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tsucursal.FormattingEnabled = True
        Me.tsucursal.Location = New System.Drawing.Point(107, 55)
        Me.tsucursal.Name = "tsucursal"
        Me.tsucursal.Size = New System.Drawing.Size(231, 24)
        Me.tsucursal.TabIndex = 8
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(13, 57)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(85, 20)
        Me.LabelX3.TabIndex = 13
        Me.LabelX3.Text = "SUCURSAL"
        '
        'tcontrasena
        '
        Me.tcontrasena.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcontrasena.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcontrasena.Border.Class = "TextBoxBorder"
        Me.tcontrasena.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcontrasena.Border.PaddingLeft = 100
        Me.tcontrasena.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcontrasena.ForeColor = System.Drawing.Color.Black
        Me.tcontrasena.Location = New System.Drawing.Point(7, 83)
        Me.tcontrasena.Name = "tcontrasena"
        Me.tcontrasena.Size = New System.Drawing.Size(331, 26)
        Me.tcontrasena.TabIndex = 9
        Me.tcontrasena.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tcontrasena.UseSystemPasswordChar = True
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(13, 86)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(86, 20)
        Me.LabelX6.TabIndex = 13
        Me.LabelX6.Text = "CONTRA."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tcaja)
        Me.GroupBox1.Controls.Add(Me.LabelX3)
        Me.GroupBox1.Controls.Add(Me.LabelX6)
        Me.GroupBox1.Controls.Add(Me.tcontrasena)
        Me.GroupBox1.Controls.Add(Me.LabelX5)
        Me.GroupBox1.Controls.Add(Me.tsucursal)
        Me.GroupBox1.Controls.Add(Me.TextBoxX1)
        Me.GroupBox1.Controls.Add(Me.tcajatexto)
        Me.GroupBox1.Controls.Add(Me.TextBoxX3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(354, 115)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Responsable"
        '
        'tcaja
        '
        Me.tcaja.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tcaja.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tcaja.FormattingEnabled = True
        Me.tcaja.Location = New System.Drawing.Point(106, 26)
        Me.tcaja.Name = "tcaja"
        Me.tcaja.Size = New System.Drawing.Size(232, 24)
        Me.tcaja.TabIndex = 7
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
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
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.FechaDataGridViewTextBoxColumn, Me.FechacountDataGridViewTextBoxColumn, Me.CajaDataGridViewTextBoxColumn, Me.CajanombreDataGridViewTextBoxColumn, Me.SucursalDataGridViewTextBoxColumn, Me.DescripcionDataGridViewTextBoxColumn, Me.ReferenciaDataGridViewTextBoxColumn, Me.ValorDataGridViewTextBoxColumn, Me.eliminar})
        Me.ddatos.DataSource = Me.GastosBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle4
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(372, 12)
        Me.ddatos.Name = "ddatos"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 30
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(794, 411)
        Me.ddatos.TabIndex = 10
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
        'CajaDataGridViewTextBoxColumn
        '
        Me.CajaDataGridViewTextBoxColumn.DataPropertyName = "caja"
        Me.CajaDataGridViewTextBoxColumn.HeaderText = "CAJA"
        Me.CajaDataGridViewTextBoxColumn.Name = "CajaDataGridViewTextBoxColumn"
        Me.CajaDataGridViewTextBoxColumn.Width = 50
        '
        'CajanombreDataGridViewTextBoxColumn
        '
        Me.CajanombreDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CajanombreDataGridViewTextBoxColumn.DataPropertyName = "caja_nombre"
        Me.CajanombreDataGridViewTextBoxColumn.HeaderText = "NOMBRE"
        Me.CajanombreDataGridViewTextBoxColumn.Name = "CajanombreDataGridViewTextBoxColumn"
        '
        'SucursalDataGridViewTextBoxColumn
        '
        Me.SucursalDataGridViewTextBoxColumn.DataPropertyName = "sucursal"
        Me.SucursalDataGridViewTextBoxColumn.HeaderText = "SUCURSAL"
        Me.SucursalDataGridViewTextBoxColumn.Name = "SucursalDataGridViewTextBoxColumn"
        Me.SucursalDataGridViewTextBoxColumn.Width = 85
        '
        'DescripcionDataGridViewTextBoxColumn
        '
        Me.DescripcionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DescripcionDataGridViewTextBoxColumn.DataPropertyName = "descripcion"
        Me.DescripcionDataGridViewTextBoxColumn.HeaderText = "DESCRIPCION"
        Me.DescripcionDataGridViewTextBoxColumn.Name = "DescripcionDataGridViewTextBoxColumn"
        '
        'ReferenciaDataGridViewTextBoxColumn
        '
        Me.ReferenciaDataGridViewTextBoxColumn.DataPropertyName = "referencia"
        Me.ReferenciaDataGridViewTextBoxColumn.HeaderText = "REFERENCIA"
        Me.ReferenciaDataGridViewTextBoxColumn.Name = "ReferenciaDataGridViewTextBoxColumn"
        '
        'ValorDataGridViewTextBoxColumn
        '
        Me.ValorDataGridViewTextBoxColumn.DataPropertyName = "valor"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.ValorDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.ValorDataGridViewTextBoxColumn.HeaderText = "VALOR"
        Me.ValorDataGridViewTextBoxColumn.Name = "ValorDataGridViewTextBoxColumn"
        Me.ValorDataGridViewTextBoxColumn.Width = 75
        '
        'eliminar
        '
        Me.eliminar.HeaderText = "ELM"
        Me.eliminar.Image = My.Resources.Resources.delete25
        Me.eliminar.Name = "eliminar"
        Me.eliminar.Width = 35
        '
        'GastosBindingSource
        '
        Me.GastosBindingSource.DataMember = "gastos"
        Me.GastosBindingSource.DataSource = Me.DteproDataSet
        '
        'DteproDataSet
        '
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GastosTableAdapter
        '
        Me.GastosTableAdapter.ClearBeforeFill = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.thasta)
        Me.GroupBox3.Controls.Add(Me.LabelX10)
        Me.GroupBox3.Controls.Add(Me.tdesde)
        Me.GroupBox3.Controls.Add(Me.LabelX11)
        Me.GroupBox3.Controls.Add(Me.bbuscar)
        Me.GroupBox3.Controls.Add(Me.LabelX8)
        Me.GroupBox3.Controls.Add(Me.LabelX9)
        Me.GroupBox3.Controls.Add(Me.tbuscar)
        Me.GroupBox3.Controls.Add(Me.tsucursalbuscar)
        Me.GroupBox3.Controls.Add(Me.TextBoxX4)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 279)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(354, 144)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Consultas"
        '
        'thasta
        '
        Me.thasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.thasta.Location = New System.Drawing.Point(128, 113)
        Me.thasta.Name = "thasta"
        Me.thasta.Size = New System.Drawing.Size(111, 20)
        Me.thasta.TabIndex = 21
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(132, 98)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(53, 15)
        Me.LabelX10.TabIndex = 22
        Me.LabelX10.Text = "Hasta"
        '
        'tdesde
        '
        Me.tdesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tdesde.Location = New System.Drawing.Point(9, 113)
        Me.tdesde.Name = "tdesde"
        Me.tdesde.Size = New System.Drawing.Size(111, 20)
        Me.tdesde.TabIndex = 19
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(11, 98)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(53, 15)
        Me.LabelX11.TabIndex = 20
        Me.LabelX11.Text = "Desde"
        '
        'bbuscar
        '
        Me.bbuscar.FlatAppearance.BorderSize = 0
        Me.bbuscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscar.Image = My.Resources.Resources.buscar_23
        Me.bbuscar.Location = New System.Drawing.Point(308, 26)
        Me.bbuscar.Name = "bbuscar"
        Me.bbuscar.Size = New System.Drawing.Size(30, 22)
        Me.bbuscar.TabIndex = 18
        Me.bbuscar.UseVisualStyleBackColor = True
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(16, 27)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(86, 20)
        Me.LabelX8.TabIndex = 13
        Me.LabelX8.Text = "DESCRIPCION"
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(14, 59)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(85, 20)
        Me.LabelX9.TabIndex = 13
        Me.LabelX9.Text = "SUCURSAL"
        '
        'tbuscar
        '
        Me.tbuscar.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tbuscar.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tbuscar.Border.Class = "TextBoxBorder"
        Me.tbuscar.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbuscar.Border.PaddingLeft = 100
        Me.tbuscar.Border.PaddingRight = 35
        Me.tbuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbuscar.ForeColor = System.Drawing.Color.Black
        Me.tbuscar.Location = New System.Drawing.Point(9, 24)
        Me.tbuscar.Name = "tbuscar"
        Me.tbuscar.Size = New System.Drawing.Size(332, 26)
        Me.tbuscar.TabIndex = 9
        '
        'tsucursalbuscar
        '
        Me.tsucursalbuscar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tsucursalbuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tsucursalbuscar.FormattingEnabled = True
        Me.tsucursalbuscar.Location = New System.Drawing.Point(107, 57)
        Me.tsucursalbuscar.Name = "tsucursalbuscar"
        Me.tsucursalbuscar.Size = New System.Drawing.Size(234, 24)
        Me.tsucursalbuscar.TabIndex = 8
        '
        'TextBoxX4
        '
        Me.TextBoxX4.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX4.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX4.Border.Class = "TextBoxBorder"
        Me.TextBoxX4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX4.Border.PaddingLeft = 100
        Me.TextBoxX4.Border.PaddingRight = 25
        Me.TextBoxX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX4.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX4.Location = New System.Drawing.Point(9, 56)
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.Size = New System.Drawing.Size(332, 26)
        Me.TextBoxX4.TabIndex = 12
        '
        'tsuma
        '
        Me.tsuma.BackgroundStyle.Class = ""
        Me.tsuma.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tsuma.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tsuma.Location = New System.Drawing.Point(0, 441)
        Me.tsuma.Name = "tsuma"
        Me.tsuma.Size = New System.Drawing.Size(1178, 23)
        Me.tsuma.TabIndex = 17
        Me.tsuma.Text = "Suma : 0"
        Me.tsuma.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tcontrasenaadmin
        '
        Me.tcontrasenaadmin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.tcontrasenaadmin.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcontrasenaadmin.Border.Class = "DateTimeInputBackground"
        Me.tcontrasenaadmin.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcontrasenaadmin.Border.PaddingLeft = 100
        Me.tcontrasenaadmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcontrasenaadmin.Location = New System.Drawing.Point(372, 432)
        Me.tcontrasenaadmin.Name = "tcontrasenaadmin"
        Me.tcontrasenaadmin.Size = New System.Drawing.Size(308, 26)
        Me.tcontrasenaadmin.TabIndex = 18
        Me.tcontrasenaadmin.UseSystemPasswordChar = True
        '
        'LabelX12
        '
        Me.LabelX12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(377, 435)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(86, 20)
        Me.LabelX12.TabIndex = 19
        Me.LabelX12.Text = "CONTRASENA"
        '
        'f_gastos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1178, 464)
        Me.Controls.Add(Me.LabelX12)
        Me.Controls.Add(Me.tcontrasenaadmin)
        Me.Controls.Add(Me.tsuma)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "f_gastos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_gastos"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GastosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tfecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bguardar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents bnuevo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents tsucursal As System.Windows.Forms.ComboBox
    Friend WithEvents tcajatexto As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcontrasena As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents treferencia As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdescripcion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tcaja As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tvalor As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents GastosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GastosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.gastosTableAdapter
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tbuscar As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tsucursalbuscar As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bbuscar As System.Windows.Forms.Button
    Friend WithEvents tsuma As DevComponents.DotNetBar.LabelX
    Friend WithEvents thasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tdesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechacountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CajaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CajanombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SucursalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescripcionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReferenciaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eliminar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents tcontrasenaadmin As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
End Class
