<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_cuentasporcobraryporpagar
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.bcxc = New DevComponents.DotNetBar.ButtonX()
        Me.bcxp = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tbuscar = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.bbuscar = New DevComponents.DotNetBar.ButtonX()
        Me.datos_ticket = New System.Windows.Forms.DataGridView()
        Me.bimprimir = New System.Windows.Forms.Button()
        Me.ClientesTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.clientesTableAdapter()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tdesde = New System.Windows.Forms.DateTimePicker()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.thasta = New System.Windows.Forms.DateTimePicker()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.bimprimirestadodecuenta = New System.Windows.Forms.Button()
        Me.tcodigo = New DevComponents.DotNetBar.LabelX()
        Me.tcodigocliente = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.tnombrecliente = New DevComponents.DotNetBar.LabelX()
        Me.cfecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cfechacount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.creferencia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmonto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.csaldo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SALDOS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.saldo_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cargos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ABONOS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.REALIZARABONO = New System.Windows.Forms.DataGridViewImageColumn()
        Me.estadodecuenta = New System.Windows.Forms.DataGridViewImageColumn()
        Me.tk = New System.Windows.Forms.DataGridViewImageColumn()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.datos_ticket, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn, Me.SALDOS, Me.tipo, Me.saldo_2, Me.cargos, Me.ABONOS, Me.REALIZARABONO, Me.estadodecuenta, Me.tk})
        Me.ddatos.DataSource = Me.ClientesBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle3
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(12, 92)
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
        Me.ddatos.RowTemplate.Height = 30
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(570, 375)
        Me.ddatos.TabIndex = 13
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "clientes"
        Me.ClientesBindingSource.DataSource = Me.DteproDataSet
        '
        'DteproDataSet
        '
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bcxc
        '
        Me.bcxc.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bcxc.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.bcxc.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.bcxc.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.bcxc.Location = New System.Drawing.Point(6, 19)
        Me.bcxc.Name = "bcxc"
        Me.bcxc.Size = New System.Drawing.Size(94, 45)
        Me.bcxc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bcxc.TabIndex = 47
        Me.bcxc.Text = "CUENTAS POR COBRAR"
        Me.bcxc.TextColor = System.Drawing.Color.White
        '
        'bcxp
        '
        Me.bcxp.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bcxp.BackColor = System.Drawing.Color.Transparent
        Me.bcxp.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.bcxp.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.bcxp.Location = New System.Drawing.Point(106, 19)
        Me.bcxp.Name = "bcxp"
        Me.bcxp.Size = New System.Drawing.Size(94, 45)
        Me.bcxp.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bcxp.TabIndex = 47
        Me.bcxp.Text = "CUENTAS POR PAGAR"
        Me.bcxp.TextColor = System.Drawing.Color.Black
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelX1)
        Me.GroupBox1.Controls.Add(Me.tbuscar)
        Me.GroupBox1.Controls.Add(Me.bcxc)
        Me.GroupBox1.Controls.Add(Me.ButtonX1)
        Me.GroupBox1.Controls.Add(Me.bbuscar)
        Me.GroupBox1.Controls.Add(Me.bcxp)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(976, 74)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo de Cuenta"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(225, 30)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(161, 18)
        Me.LabelX1.TabIndex = 49
        Me.LabelX1.Text = "REFERENCIA PARA BUSCAR : "
        '
        'tbuscar
        '
        '
        '
        '
        Me.tbuscar.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tbuscar.Border.Class = "RibbonGalleryContainer"
        Me.tbuscar.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbuscar.Border.PaddingLeft = 170
        Me.tbuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbuscar.Location = New System.Drawing.Point(221, 25)
        Me.tbuscar.Name = "tbuscar"
        Me.tbuscar.Size = New System.Drawing.Size(649, 28)
        Me.tbuscar.TabIndex = 48
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX1.Image = Global.DTE_Pro.My.Resources.Resources.actualizar25
        Me.ButtonX1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX1.Location = New System.Drawing.Point(925, 19)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(34, 45)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 47
        Me.ButtonX1.TextColor = System.Drawing.Color.Black
        '
        'bbuscar
        '
        Me.bbuscar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bbuscar.BackColor = System.Drawing.SystemColors.Control
        Me.bbuscar.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.bbuscar.Image = Global.DTE_Pro.My.Resources.Resources.buscar_23
        Me.bbuscar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.bbuscar.Location = New System.Drawing.Point(875, 19)
        Me.bbuscar.Name = "bbuscar"
        Me.bbuscar.Size = New System.Drawing.Size(34, 45)
        Me.bbuscar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bbuscar.TabIndex = 47
        Me.bbuscar.TextColor = System.Drawing.Color.Black
        '
        'datos_ticket
        '
        Me.datos_ticket.AllowUserToAddRows = False
        Me.datos_ticket.AllowUserToDeleteRows = False
        Me.datos_ticket.BackgroundColor = System.Drawing.SystemColors.Control
        Me.datos_ticket.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.datos_ticket.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.datos_ticket.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.datos_ticket.ColumnHeadersHeight = 20
        Me.datos_ticket.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cfecha, Me.cfechacount, Me.ctipo, Me.creferencia, Me.cmonto, Me.csaldo})
        Me.datos_ticket.EnableHeadersVisualStyles = False
        Me.datos_ticket.GridColor = System.Drawing.SystemColors.Control
        Me.datos_ticket.Location = New System.Drawing.Point(588, 123)
        Me.datos_ticket.Name = "datos_ticket"
        Me.datos_ticket.ReadOnly = True
        Me.datos_ticket.RowHeadersVisible = False
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datos_ticket.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.datos_ticket.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datos_ticket.RowTemplate.Height = 20
        Me.datos_ticket.Size = New System.Drawing.Size(400, 265)
        Me.datos_ticket.TabIndex = 49
        '
        'bimprimir
        '
        Me.bimprimir.Location = New System.Drawing.Point(862, 164)
        Me.bimprimir.Name = "bimprimir"
        Me.bimprimir.Size = New System.Drawing.Size(75, 23)
        Me.bimprimir.TabIndex = 50
        Me.bimprimir.Text = "imprimir"
        Me.bimprimir.UseVisualStyleBackColor = True
        '
        'ClientesTableAdapter
        '
        Me.ClientesTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "id"
        Me.DataGridViewImageColumn1.HeaderText = "+"
        Me.DataGridViewImageColumn1.Image = Global.DTE_Pro.My.Resources.Resources.dineromano25
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 30
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "ESTADO DE CUENTA"
        Me.DataGridViewImageColumn2.Image = Global.DTE_Pro.My.Resources.Resources.imprimir25
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Width = 75
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.HeaderText = "tk"
        Me.DataGridViewImageColumn3.Image = Global.DTE_Pro.My.Resources.Resources.impresora25
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn3.Width = 30
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelX3)
        Me.GroupBox2.Controls.Add(Me.LabelX2)
        Me.GroupBox2.Controls.Add(Me.thasta)
        Me.GroupBox2.Controls.Add(Me.tdesde)
        Me.GroupBox2.Location = New System.Drawing.Point(588, 394)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 72)
        Me.GroupBox2.TabIndex = 51
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Rango de Impresion"
        '
        'tdesde
        '
        Me.tdesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tdesde.Location = New System.Drawing.Point(64, 20)
        Me.tdesde.Name = "tdesde"
        Me.tdesde.Size = New System.Drawing.Size(128, 20)
        Me.tdesde.TabIndex = 0
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(13, 20)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(45, 20)
        Me.LabelX2.TabIndex = 1
        Me.LabelX2.Text = "Desde"
        '
        'thasta
        '
        Me.thasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.thasta.Location = New System.Drawing.Point(64, 46)
        Me.thasta.Name = "thasta"
        Me.thasta.Size = New System.Drawing.Size(128, 20)
        Me.thasta.TabIndex = 0
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(13, 46)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(45, 20)
        Me.LabelX3.TabIndex = 1
        Me.LabelX3.Text = "Hasta"
        '
        'bimprimirestadodecuenta
        '
        Me.bimprimirestadodecuenta.FlatAppearance.BorderSize = 0
        Me.bimprimirestadodecuenta.Image = Global.DTE_Pro.My.Resources.Resources.impresora50
        Me.bimprimirestadodecuenta.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bimprimirestadodecuenta.Location = New System.Drawing.Point(791, 413)
        Me.bimprimirestadodecuenta.Name = "bimprimirestadodecuenta"
        Me.bimprimirestadodecuenta.Size = New System.Drawing.Size(181, 47)
        Me.bimprimirestadodecuenta.TabIndex = 52
        Me.bimprimirestadodecuenta.Text = "Imprimir"
        Me.bimprimirestadodecuenta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bimprimirestadodecuenta.UseVisualStyleBackColor = True
        '
        'tcodigo
        '
        '
        '
        '
        Me.tcodigo.BackgroundStyle.Class = ""
        Me.tcodigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigo.Location = New System.Drawing.Point(588, 92)
        Me.tcodigo.Name = "tcodigo"
        Me.tcodigo.Size = New System.Drawing.Size(52, 11)
        Me.tcodigo.TabIndex = 53
        Me.tcodigo.Text = "CODIGO"
        '
        'tcodigocliente
        '
        '
        '
        '
        Me.tcodigocliente.BackgroundStyle.Class = ""
        Me.tcodigocliente.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigocliente.Location = New System.Drawing.Point(646, 92)
        Me.tcodigocliente.Name = "tcodigocliente"
        Me.tcodigocliente.Size = New System.Drawing.Size(342, 11)
        Me.tcodigocliente.TabIndex = 53
        Me.tcodigocliente.Text = "CODIGO"
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(588, 106)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(52, 11)
        Me.LabelX5.TabIndex = 53
        Me.LabelX5.Text = "NOMBRE"
        '
        'tnombrecliente
        '
        '
        '
        '
        Me.tnombrecliente.BackgroundStyle.Class = ""
        Me.tnombrecliente.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnombrecliente.Location = New System.Drawing.Point(646, 106)
        Me.tnombrecliente.Name = "tnombrecliente"
        Me.tnombrecliente.Size = New System.Drawing.Size(342, 11)
        Me.tnombrecliente.TabIndex = 53
        Me.tnombrecliente.Text = "CODIGO"
        '
        'cfecha
        '
        Me.cfecha.HeaderText = "FECHA"
        Me.cfecha.Name = "cfecha"
        Me.cfecha.ReadOnly = True
        Me.cfecha.Width = 80
        '
        'cfechacount
        '
        Me.cfechacount.HeaderText = "cfechacount"
        Me.cfechacount.Name = "cfechacount"
        Me.cfechacount.ReadOnly = True
        Me.cfechacount.Visible = False
        '
        'ctipo
        '
        Me.ctipo.HeaderText = "TIPO"
        Me.ctipo.Name = "ctipo"
        Me.ctipo.ReadOnly = True
        Me.ctipo.Width = 50
        '
        'creferencia
        '
        Me.creferencia.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.creferencia.HeaderText = "REFERENCIA"
        Me.creferencia.Name = "creferencia"
        Me.creferencia.ReadOnly = True
        '
        'cmonto
        '
        DataGridViewCellStyle10.Format = "N2"
        Me.cmonto.DefaultCellStyle = DataGridViewCellStyle10
        Me.cmonto.HeaderText = "MONTO"
        Me.cmonto.Name = "cmonto"
        Me.cmonto.ReadOnly = True
        Me.cmonto.Width = 75
        '
        'csaldo
        '
        DataGridViewCellStyle11.Format = "N2"
        Me.csaldo.DefaultCellStyle = DataGridViewCellStyle11
        Me.csaldo.HeaderText = "SALDO"
        Me.csaldo.Name = "csaldo"
        Me.csaldo.ReadOnly = True
        Me.csaldo.Width = 75
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "iD"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Width = 50
        '
        'NombreDataGridViewTextBoxColumn
        '
        Me.NombreDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NombreDataGridViewTextBoxColumn.DataPropertyName = "nombre"
        Me.NombreDataGridViewTextBoxColumn.HeaderText = "NOMBRE"
        Me.NombreDataGridViewTextBoxColumn.Name = "NombreDataGridViewTextBoxColumn"
        '
        'SALDOS
        '
        Me.SALDOS.DataPropertyName = "saldo"
        DataGridViewCellStyle12.Format = "n2"
        Me.SALDOS.DefaultCellStyle = DataGridViewCellStyle12
        Me.SALDOS.HeaderText = "SALDOS"
        Me.SALDOS.Name = "SALDOS"
        Me.SALDOS.Width = 60
        '
        'tipo
        '
        Me.tipo.DataPropertyName = "tipo"
        Me.tipo.HeaderText = "TIPO"
        Me.tipo.Name = "tipo"
        Me.tipo.Visible = False
        Me.tipo.Width = 135
        '
        'saldo_2
        '
        Me.saldo_2.DataPropertyName = "saldo"
        DataGridViewCellStyle5.Format = "N2"
        Me.saldo_2.DefaultCellStyle = DataGridViewCellStyle5
        Me.saldo_2.HeaderText = "SALDO"
        Me.saldo_2.Name = "saldo_2"
        Me.saldo_2.Visible = False
        Me.saldo_2.Width = 60
        '
        'cargos
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Format = "N2"
        Me.cargos.DefaultCellStyle = DataGridViewCellStyle6
        Me.cargos.HeaderText = "CARGOS"
        Me.cargos.Name = "cargos"
        Me.cargos.Visible = False
        '
        'ABONOS
        '
        Me.ABONOS.HeaderText = "ABONOS"
        Me.ABONOS.Name = "ABONOS"
        Me.ABONOS.Visible = False
        Me.ABONOS.Width = 60
        '
        'REALIZARABONO
        '
        Me.REALIZARABONO.HeaderText = "ABONAR"
        Me.REALIZARABONO.Image = Global.DTE_Pro.My.Resources.Resources.dineromano25
        Me.REALIZARABONO.Name = "REALIZARABONO"
        Me.REALIZARABONO.Width = 30
        '
        'estadodecuenta
        '
        Me.estadodecuenta.HeaderText = "ESTADO DE CUENTA"
        Me.estadodecuenta.Image = Global.DTE_Pro.My.Resources.Resources.imprimir25
        Me.estadodecuenta.Name = "estadodecuenta"
        Me.estadodecuenta.Visible = False
        Me.estadodecuenta.Width = 30
        '
        'tk
        '
        Me.tk.HeaderText = "VER"
        Me.tk.Image = Global.DTE_Pro.My.Resources.Resources.ver_25
        Me.tk.Name = "tk"
        Me.tk.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tk.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.tk.Width = 30
        '
        'f_cuentasporcobraryporpagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 478)
        Me.Controls.Add(Me.tnombrecliente)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.tcodigocliente)
        Me.Controls.Add(Me.tcodigo)
        Me.Controls.Add(Me.bimprimirestadodecuenta)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.datos_ticket)
        Me.Controls.Add(Me.bimprimir)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ddatos)
        Me.Name = "f_cuentasporcobraryporpagar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_cuentasporcobraryporpagar"
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.datos_ticket, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents bcxc As DevComponents.DotNetBar.ButtonX
    Friend WithEvents bcxp As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientesTableAdapter As DTE_Pro.dteproDataSetTableAdapters.clientesTableAdapter
    Friend WithEvents bbuscar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tbuscar As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents datos_ticket As System.Windows.Forms.DataGridView
    Friend WithEvents bimprimir As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents thasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents tdesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents bimprimirestadodecuenta As System.Windows.Forms.Button
    Friend WithEvents tcodigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcodigocliente As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tnombrecliente As DevComponents.DotNetBar.LabelX
    Friend WithEvents cfecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cfechacount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ctipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents creferencia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmonto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents csaldo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SALDOS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents saldo_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cargos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ABONOS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents REALIZARABONO As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents estadodecuenta As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents tk As System.Windows.Forms.DataGridViewImageColumn
End Class
