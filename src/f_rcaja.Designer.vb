<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_rcaja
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
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.bguardar = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tsucursal = New System.Windows.Forms.ComboBox()
        Me.tnombre = New System.Windows.Forms.ComboBox()
        Me.tcontrasena = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tapertura = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.totrosnumerodedocumento = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechainicioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechainiciocountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContrasenaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SucursalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.AperturaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VentasDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GastosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechafinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechafincountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiferenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EstadoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.actualizar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CajaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.CajaTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.cajaTableAdapter()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.thasta = New System.Windows.Forms.DateTimePicker()
        Me.bcerrada = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.bactivas = New DevComponents.DotNetBar.ButtonX()
        Me.tdesde = New System.Windows.Forms.DateTimePicker()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.bbuscar = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tbuscar = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CajaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelX2)
        Me.GroupBox1.Controls.Add(Me.bguardar)
        Me.GroupBox1.Controls.Add(Me.LabelX3)
        Me.GroupBox1.Controls.Add(Me.LabelX1)
        Me.GroupBox1.Controls.Add(Me.tsucursal)
        Me.GroupBox1.Controls.Add(Me.tnombre)
        Me.GroupBox1.Controls.Add(Me.tcontrasena)
        Me.GroupBox1.Controls.Add(Me.tapertura)
        Me.GroupBox1.Controls.Add(Me.TextBoxX2)
        Me.GroupBox1.Controls.Add(Me.LabelX34)
        Me.GroupBox1.Controls.Add(Me.totrosnumerodedocumento)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 155)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Crear Caja"
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(14, 116)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(62, 20)
        Me.LabelX2.TabIndex = 13
        Me.LabelX2.Text = "SUCURSAL"
        '
        'bguardar
        '
        Me.bguardar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bguardar.BackColor = System.Drawing.Color.Cornsilk
        Me.bguardar.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.bguardar.Image = My.Resources.Resources.guardar_x23
        Me.bguardar.Location = New System.Drawing.Point(229, 113)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(117, 26)
        Me.bguardar.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.bguardar.TabIndex = 4
        Me.bguardar.Text = "Guardar"
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(12, 53)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(86, 20)
        Me.LabelX3.TabIndex = 13
        Me.LabelX3.Text = "CONTRA."
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 85)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(70, 20)
        Me.LabelX1.TabIndex = 13
        Me.LabelX1.Text = "APERTURA $"
        '
        'tsucursal
        '
        Me.tsucursal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tsucursal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tsucursal.FormattingEnabled = True
        Me.tsucursal.Location = New System.Drawing.Point(107, 114)
        Me.tsucursal.Name = "tsucursal"
        Me.tsucursal.Size = New System.Drawing.Size(116, 24)
        Me.tsucursal.TabIndex = 3
        '
        'tnombre
        '
        Me.tnombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tnombre.FormattingEnabled = True
        Me.tnombre.Location = New System.Drawing.Point(107, 20)
        Me.tnombre.Name = "tnombre"
        Me.tnombre.Size = New System.Drawing.Size(241, 24)
        Me.tnombre.TabIndex = 0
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
        Me.tcontrasena.Location = New System.Drawing.Point(6, 50)
        Me.tcontrasena.Name = "tcontrasena"
        Me.tcontrasena.Size = New System.Drawing.Size(342, 26)
        Me.tcontrasena.TabIndex = 1
        Me.tcontrasena.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tcontrasena.UseSystemPasswordChar = True
        '
        'tapertura
        '
        Me.tapertura.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tapertura.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tapertura.Border.Class = "TextBoxBorder"
        Me.tapertura.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tapertura.Border.PaddingLeft = 100
        Me.tapertura.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tapertura.ForeColor = System.Drawing.Color.Black
        Me.tapertura.Location = New System.Drawing.Point(6, 82)
        Me.tapertura.Name = "tapertura"
        Me.tapertura.Size = New System.Drawing.Size(342, 26)
        Me.tapertura.TabIndex = 2
        Me.tapertura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxX2
        '
        Me.TextBoxX2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX2.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.Border.PaddingLeft = 100
        Me.TextBoxX2.Border.PaddingRight = 25
        Me.TextBoxX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX2.Location = New System.Drawing.Point(8, 113)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(215, 26)
        Me.TextBoxX2.TabIndex = 12
        '
        'LabelX34
        '
        '
        '
        '
        Me.LabelX34.BackgroundStyle.Class = ""
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(12, 22)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(50, 20)
        Me.LabelX34.TabIndex = 13
        Me.LabelX34.Text = "NOMBRE"
        '
        'totrosnumerodedocumento
        '
        Me.totrosnumerodedocumento.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.totrosnumerodedocumento.Border.BackColor = System.Drawing.SystemColors.Control
        Me.totrosnumerodedocumento.Border.Class = "TextBoxBorder"
        Me.totrosnumerodedocumento.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totrosnumerodedocumento.Border.PaddingLeft = 100
        Me.totrosnumerodedocumento.Border.PaddingRight = 25
        Me.totrosnumerodedocumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totrosnumerodedocumento.ForeColor = System.Drawing.Color.Black
        Me.totrosnumerodedocumento.Location = New System.Drawing.Point(6, 19)
        Me.totrosnumerodedocumento.Name = "totrosnumerodedocumento"
        Me.totrosnumerodedocumento.Size = New System.Drawing.Size(342, 26)
        Me.totrosnumerodedocumento.TabIndex = 12
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.ddatos.AutoGenerateColumns = False
        Me.ddatos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ddatos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ddatos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.ddatos.ColumnHeadersHeight = 35
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.FechainicioDataGridViewTextBoxColumn, Me.FechainiciocountDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn, Me.ContrasenaDataGridViewTextBoxColumn, Me.SucursalDataGridViewTextBoxColumn, Me.AperturaDataGridViewTextBoxColumn, Me.VentasDataGridViewTextBoxColumn, Me.GastosDataGridViewTextBoxColumn, Me.FechafinDataGridViewTextBoxColumn, Me.FechafincountDataGridViewTextBoxColumn, Me.DiferenciaDataGridViewTextBoxColumn, Me.EstadoDataGridViewTextBoxColumn, Me.actualizar})
        Me.ddatos.DataSource = Me.CajaBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle23
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(370, 21)
        Me.ddatos.Name = "ddatos"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 30
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(629, 309)
        Me.ddatos.TabIndex = 12
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Width = 50
        '
        'FechainicioDataGridViewTextBoxColumn
        '
        Me.FechainicioDataGridViewTextBoxColumn.DataPropertyName = "fechainicio"
        Me.FechainicioDataGridViewTextBoxColumn.HeaderText = "INICIO"
        Me.FechainicioDataGridViewTextBoxColumn.Name = "FechainicioDataGridViewTextBoxColumn"
        Me.FechainicioDataGridViewTextBoxColumn.Width = 75
        '
        'FechainiciocountDataGridViewTextBoxColumn
        '
        Me.FechainiciocountDataGridViewTextBoxColumn.DataPropertyName = "fechainicio_count"
        Me.FechainiciocountDataGridViewTextBoxColumn.HeaderText = "fechainicio_count"
        Me.FechainiciocountDataGridViewTextBoxColumn.Name = "FechainiciocountDataGridViewTextBoxColumn"
        Me.FechainiciocountDataGridViewTextBoxColumn.Visible = False
        '
        'NombreDataGridViewTextBoxColumn
        '
        Me.NombreDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NombreDataGridViewTextBoxColumn.DataPropertyName = "nombre"
        Me.NombreDataGridViewTextBoxColumn.HeaderText = "NOMBRE"
        Me.NombreDataGridViewTextBoxColumn.Name = "NombreDataGridViewTextBoxColumn"
        '
        'ContrasenaDataGridViewTextBoxColumn
        '
        Me.ContrasenaDataGridViewTextBoxColumn.DataPropertyName = "contrasena"
        Me.ContrasenaDataGridViewTextBoxColumn.HeaderText = "CONTRASENA"
        Me.ContrasenaDataGridViewTextBoxColumn.Name = "ContrasenaDataGridViewTextBoxColumn"
        '
        'SucursalDataGridViewTextBoxColumn
        '
        Me.SucursalDataGridViewTextBoxColumn.DataPropertyName = "sucursal"
        Me.SucursalDataGridViewTextBoxColumn.HeaderText = "SUC."
        Me.SucursalDataGridViewTextBoxColumn.Items.AddRange(New Object() {"SUC1", "SUC2"})
        Me.SucursalDataGridViewTextBoxColumn.Name = "SucursalDataGridViewTextBoxColumn"
        Me.SucursalDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SucursalDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.SucursalDataGridViewTextBoxColumn.Width = 75
        '
        'AperturaDataGridViewTextBoxColumn
        '
        Me.AperturaDataGridViewTextBoxColumn.DataPropertyName = "apertura"
        Me.AperturaDataGridViewTextBoxColumn.HeaderText = "APERTURA"
        Me.AperturaDataGridViewTextBoxColumn.Name = "AperturaDataGridViewTextBoxColumn"
        Me.AperturaDataGridViewTextBoxColumn.Width = 80
        '
        'VentasDataGridViewTextBoxColumn
        '
        Me.VentasDataGridViewTextBoxColumn.DataPropertyName = "ventas"
        Me.VentasDataGridViewTextBoxColumn.HeaderText = "VENTAS"
        Me.VentasDataGridViewTextBoxColumn.Name = "VentasDataGridViewTextBoxColumn"
        Me.VentasDataGridViewTextBoxColumn.Visible = False
        Me.VentasDataGridViewTextBoxColumn.Width = 60
        '
        'GastosDataGridViewTextBoxColumn
        '
        Me.GastosDataGridViewTextBoxColumn.DataPropertyName = "gastos"
        Me.GastosDataGridViewTextBoxColumn.HeaderText = "GASTOS"
        Me.GastosDataGridViewTextBoxColumn.Name = "GastosDataGridViewTextBoxColumn"
        Me.GastosDataGridViewTextBoxColumn.Visible = False
        Me.GastosDataGridViewTextBoxColumn.Width = 60
        '
        'FechafinDataGridViewTextBoxColumn
        '
        Me.FechafinDataGridViewTextBoxColumn.DataPropertyName = "fechafin"
        Me.FechafinDataGridViewTextBoxColumn.HeaderText = "FIN"
        Me.FechafinDataGridViewTextBoxColumn.Name = "FechafinDataGridViewTextBoxColumn"
        Me.FechafinDataGridViewTextBoxColumn.Visible = False
        Me.FechafinDataGridViewTextBoxColumn.Width = 75
        '
        'FechafincountDataGridViewTextBoxColumn
        '
        Me.FechafincountDataGridViewTextBoxColumn.DataPropertyName = "fechafin_count"
        Me.FechafincountDataGridViewTextBoxColumn.HeaderText = "fechafin_count"
        Me.FechafincountDataGridViewTextBoxColumn.Name = "FechafincountDataGridViewTextBoxColumn"
        Me.FechafincountDataGridViewTextBoxColumn.Visible = False
        '
        'DiferenciaDataGridViewTextBoxColumn
        '
        Me.DiferenciaDataGridViewTextBoxColumn.DataPropertyName = "diferencia"
        Me.DiferenciaDataGridViewTextBoxColumn.HeaderText = "DIF."
        Me.DiferenciaDataGridViewTextBoxColumn.Name = "DiferenciaDataGridViewTextBoxColumn"
        Me.DiferenciaDataGridViewTextBoxColumn.Visible = False
        Me.DiferenciaDataGridViewTextBoxColumn.Width = 60
        '
        'EstadoDataGridViewTextBoxColumn
        '
        Me.EstadoDataGridViewTextBoxColumn.DataPropertyName = "estado"
        Me.EstadoDataGridViewTextBoxColumn.HeaderText = "ESTADO"
        Me.EstadoDataGridViewTextBoxColumn.Items.AddRange(New Object() {"ACTIVA", "DESACTIVA", "CERRADA"})
        Me.EstadoDataGridViewTextBoxColumn.Name = "EstadoDataGridViewTextBoxColumn"
        Me.EstadoDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EstadoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.EstadoDataGridViewTextBoxColumn.Width = 75
        '
        'actualizar
        '
        Me.actualizar.HeaderText = "ACT"
        Me.actualizar.Image = My.Resources.Resources.guardar_x23
        Me.actualizar.Name = "actualizar"
        Me.actualizar.Width = 30
        '
        'CajaBindingSource
        '
        Me.CajaBindingSource.DataMember = "caja"
        Me.CajaBindingSource.DataSource = Me.DteproDataSet
        '
        'DteproDataSet
        '
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CajaTableAdapter
        '
        Me.CajaTableAdapter.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.thasta)
        Me.GroupBox2.Controls.Add(Me.bcerrada)
        Me.GroupBox2.Controls.Add(Me.LabelX6)
        Me.GroupBox2.Controls.Add(Me.bactivas)
        Me.GroupBox2.Controls.Add(Me.tdesde)
        Me.GroupBox2.Controls.Add(Me.LabelX7)
        Me.GroupBox2.Controls.Add(Me.bbuscar)
        Me.GroupBox2.Controls.Add(Me.LabelX4)
        Me.GroupBox2.Controls.Add(Me.tbuscar)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 173)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 157)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Consultas"
        '
        'thasta
        '
        Me.thasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.thasta.Location = New System.Drawing.Point(13, 123)
        Me.thasta.Name = "thasta"
        Me.thasta.Size = New System.Drawing.Size(111, 20)
        Me.thasta.TabIndex = 16
        '
        'bcerrada
        '
        Me.bcerrada.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bcerrada.BackColor = System.Drawing.SystemColors.Control
        Me.bcerrada.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.bcerrada.Image = My.Resources.Resources.seleccionar_mano_23
        Me.bcerrada.Location = New System.Drawing.Point(162, 123)
        Me.bcerrada.Name = "bcerrada"
        Me.bcerrada.Size = New System.Drawing.Size(181, 20)
        Me.bcerrada.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.bcerrada.TabIndex = 4
        Me.bcerrada.Text = "Cerrada"
        Me.bcerrada.TextColor = System.Drawing.Color.Black
        '
        'LabelX6
        '
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(17, 108)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(53, 15)
        Me.LabelX6.TabIndex = 17
        Me.LabelX6.Text = "Hasta"
        '
        'bactivas
        '
        Me.bactivas.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bactivas.BackColor = System.Drawing.SystemColors.Control
        Me.bactivas.ColorTable = CType(0, DevComponents.DotNetBar.eButtonColor)
        Me.bactivas.Font = New System.Drawing.Font("Microsoft PhagsPa", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bactivas.Image = My.Resources.Resources.activasx50
        Me.bactivas.Location = New System.Drawing.Point(162, 74)
        Me.bactivas.Name = "bactivas"
        Me.bactivas.Size = New System.Drawing.Size(181, 49)
        Me.bactivas.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.bactivas.TabIndex = 4
        Me.bactivas.Text = "Activas"
        Me.bactivas.TextColor = System.Drawing.Color.Black
        '
        'tdesde
        '
        Me.tdesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tdesde.Location = New System.Drawing.Point(11, 74)
        Me.tdesde.Name = "tdesde"
        Me.tdesde.Size = New System.Drawing.Size(111, 20)
        Me.tdesde.TabIndex = 14
        '
        'LabelX7
        '
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(13, 59)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(53, 15)
        Me.LabelX7.TabIndex = 15
        Me.LabelX7.Text = "Desde"
        '
        'bbuscar
        '
        Me.bbuscar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bbuscar.BackColor = System.Drawing.Color.Cornsilk
        Me.bbuscar.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.bbuscar.Image = My.Resources.Resources.buscar_23
        Me.bbuscar.Location = New System.Drawing.Point(128, 74)
        Me.bbuscar.Name = "bbuscar"
        Me.bbuscar.Size = New System.Drawing.Size(28, 69)
        Me.bbuscar.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.bbuscar.TabIndex = 4
        Me.bbuscar.TextColor = System.Drawing.Color.Black
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(12, 22)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(86, 20)
        Me.LabelX4.TabIndex = 13
        Me.LabelX4.Text = "DESCRIPCION"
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
        Me.tbuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbuscar.ForeColor = System.Drawing.Color.Black
        Me.tbuscar.Location = New System.Drawing.Point(6, 18)
        Me.tbuscar.Name = "tbuscar"
        Me.tbuscar.Size = New System.Drawing.Size(342, 26)
        Me.tbuscar.TabIndex = 2
        Me.tbuscar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'f_rcaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1026, 343)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "f_rcaja"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ADMINISTRADOR DE CAJAS"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CajaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents totrosnumerodedocumento As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tnombre As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tapertura As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tsucursal As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bguardar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcontrasena As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents CajaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CajaTableAdapter As DTE_Pro.dteproDataSetTableAdapters.cajaTableAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bbuscar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents tbuscar As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bactivas As DevComponents.DotNetBar.ButtonX
    Friend WithEvents bcerrada As DevComponents.DotNetBar.ButtonX
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechainicioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechainiciocountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContrasenaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SucursalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents AperturaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VentasDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GastosDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechafinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechafincountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiferenciaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EstadoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents actualizar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents thasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tdesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
End Class
