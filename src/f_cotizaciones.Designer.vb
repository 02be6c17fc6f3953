<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_cotizaciones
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.bbuscarclientes = New System.Windows.Forms.Button
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.tidcliente = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.tnombrecliente = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.bvercostos = New System.Windows.Forms.Button
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.tcondicion = New System.Windows.Forms.ComboBox
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.tvence = New System.Windows.Forms.DateTimePicker
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ddatos = New System.Windows.Forms.DataGridView
        Me.cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DESCRIPCION = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRECIOUNITARIO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONTO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.link = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.costo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.montocosto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PROVE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.eliminar = New System.Windows.Forms.DataGridViewImageColumn
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.ttotal = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.tidoperacion = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.bbuscarcotizacion = New System.Windows.Forms.Button
        Me.bnuevo = New System.Windows.Forms.Button
        Me.bimprimir = New System.Windows.Forms.Button
        Me.bguardar = New System.Windows.Forms.Button
        Me.tgruposcostos = New System.Windows.Forms.GroupBox
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.tutilidad = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.tcostos = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.tcomentario = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tgruposcostos.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.bbuscarclientes)
        Me.GroupBox1.Controls.Add(Me.LabelX9)
        Me.GroupBox1.Controls.Add(Me.LabelX2)
        Me.GroupBox1.Controls.Add(Me.tidcliente)
        Me.GroupBox1.Controls.Add(Me.tnombrecliente)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 83)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(904, 66)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos del Cliente"
        '
        'bbuscarclientes
        '
        Me.bbuscarclientes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bbuscarclientes.BackgroundImage = My.Resources.Resources.buscar_23
        Me.bbuscarclientes.FlatAppearance.BorderSize = 0
        Me.bbuscarclientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscarclientes.Location = New System.Drawing.Point(874, 22)
        Me.bbuscarclientes.Name = "bbuscarclientes"
        Me.bbuscarclientes.Size = New System.Drawing.Size(20, 20)
        Me.bbuscarclientes.TabIndex = 12
        Me.bbuscarclientes.UseVisualStyleBackColor = True
        '
        'LabelX9
        '
        Me.LabelX9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(775, 22)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(29, 20)
        Me.LabelX9.TabIndex = 11
        Me.LabelX9.Text = "iDC."
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(12, 22)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(127, 20)
        Me.LabelX2.TabIndex = 9
        Me.LabelX2.Text = "NOMBRE / CLIENTE"
        '
        'tidcliente
        '
        Me.tidcliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tidcliente.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tidcliente.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tidcliente.Border.Class = "TextBoxBorder"
        Me.tidcliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tidcliente.Border.PaddingLeft = 35
        Me.tidcliente.Border.PaddingRight = 25
        Me.tidcliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tidcliente.ForeColor = System.Drawing.Color.Black
        Me.tidcliente.Location = New System.Drawing.Point(768, 19)
        Me.tidcliente.Name = "tidcliente"
        Me.tidcliente.Size = New System.Drawing.Size(128, 26)
        Me.tidcliente.TabIndex = 10
        '
        'tnombrecliente
        '
        Me.tnombrecliente.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tnombrecliente.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tnombrecliente.Border.Class = "TextBoxBorder"
        Me.tnombrecliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnombrecliente.Border.PaddingLeft = 135
        Me.tnombrecliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnombrecliente.ForeColor = System.Drawing.Color.Black
        Me.tnombrecliente.Location = New System.Drawing.Point(6, 19)
        Me.tnombrecliente.Name = "tnombrecliente"
        Me.tnombrecliente.Size = New System.Drawing.Size(756, 26)
        Me.tnombrecliente.TabIndex = 8
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.LabelX8)
        Me.GroupBox2.Controls.Add(Me.tcomentario)
        Me.GroupBox2.Controls.Add(Me.bvercostos)
        Me.GroupBox2.Controls.Add(Me.LabelX4)
        Me.GroupBox2.Controls.Add(Me.tcondicion)
        Me.GroupBox2.Controls.Add(Me.LabelX5)
        Me.GroupBox2.Controls.Add(Me.tvence)
        Me.GroupBox2.Controls.Add(Me.TextBoxX3)
        Me.GroupBox2.Controls.Add(Me.TextBoxX2)
        Me.GroupBox2.Controls.Add(Me.ddatos)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 155)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(910, 403)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Productos o Servicios"
        '
        'bvercostos
        '
        Me.bvercostos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bvercostos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bvercostos.FlatAppearance.BorderSize = 0
        Me.bvercostos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bvercostos.Image = My.Resources.Resources.atención_25
        Me.bvercostos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bvercostos.Location = New System.Drawing.Point(811, 14)
        Me.bvercostos.Name = "bvercostos"
        Me.bvercostos.Size = New System.Drawing.Size(91, 26)
        Me.bvercostos.TabIndex = 21
        Me.bvercostos.Text = "Ver Costos"
        Me.bvercostos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bvercostos.UseVisualStyleBackColor = True
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(18, 20)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(62, 20)
        Me.LabelX4.TabIndex = 16
        Me.LabelX4.Text = "VENCE"
        '
        'tcondicion
        '
        Me.tcondicion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tcondicion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tcondicion.FormattingEnabled = True
        Me.tcondicion.Items.AddRange(New Object() {"CONTADO", "CREDITO"})
        Me.tcondicion.Location = New System.Drawing.Point(316, 20)
        Me.tcondicion.Name = "tcondicion"
        Me.tcondicion.Size = New System.Drawing.Size(119, 21)
        Me.tcondicion.TabIndex = 19
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(237, 20)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(65, 20)
        Me.LabelX5.TabIndex = 18
        Me.LabelX5.Text = "CON. PAGO"
        '
        'tvence
        '
        Me.tvence.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvence.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tvence.Location = New System.Drawing.Point(95, 19)
        Me.tvence.Name = "tvence"
        Me.tvence.Size = New System.Drawing.Size(122, 22)
        Me.tvence.TabIndex = 14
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
        Me.TextBoxX3.Border.PaddingLeft = 80
        Me.TextBoxX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX3.Location = New System.Drawing.Point(232, 17)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.Size = New System.Drawing.Size(204, 26)
        Me.TextBoxX3.TabIndex = 17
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
        Me.TextBoxX2.Border.PaddingLeft = 80
        Me.TextBoxX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX2.Location = New System.Drawing.Point(13, 17)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(206, 26)
        Me.TextBoxX2.TabIndex = 15
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ddatos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ddatos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ddatos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ddatos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.ddatos.ColumnHeadersHeight = 35
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cantidad, Me.codigo, Me.DESCRIPCION, Me.PRECIOUNITARIO, Me.MONTO, Me.link, Me.costo, Me.montocosto, Me.PROVE, Me.eliminar})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle1
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(10, 49)
        Me.ddatos.Name = "ddatos"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 23
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(892, 348)
        Me.ddatos.TabIndex = 13
        '
        'cantidad
        '
        Me.cantidad.HeaderText = "CANT."
        Me.cantidad.Name = "cantidad"
        Me.cantidad.Width = 50
        '
        'codigo
        '
        Me.codigo.HeaderText = "CODIGO"
        Me.codigo.Name = "codigo"
        '
        'DESCRIPCION
        '
        Me.DESCRIPCION.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DESCRIPCION.HeaderText = "DESCRIPCION"
        Me.DESCRIPCION.Name = "DESCRIPCION"
        '
        'PRECIOUNITARIO
        '
        DataGridViewCellStyle6.Format = "n2"
        Me.PRECIOUNITARIO.DefaultCellStyle = DataGridViewCellStyle6
        Me.PRECIOUNITARIO.HeaderText = "P/U"
        Me.PRECIOUNITARIO.Name = "PRECIOUNITARIO"
        Me.PRECIOUNITARIO.Width = 75
        '
        'MONTO
        '
        DataGridViewCellStyle3.Format = "n2"
        Me.MONTO.DefaultCellStyle = DataGridViewCellStyle3
        Me.MONTO.HeaderText = "MONTO"
        Me.MONTO.Name = "MONTO"
        Me.MONTO.Width = 75
        '
        'link
        '
        Me.link.HeaderText = "link"
        Me.link.Name = "link"
        Me.link.Visible = False
        '
        'costo
        '
        Me.costo.HeaderText = "COSTO"
        Me.costo.Name = "costo"
        Me.costo.Width = 75
        '
        'montocosto
        '
        Me.montocosto.HeaderText = "MONT. COST."
        Me.montocosto.Name = "montocosto"
        Me.montocosto.Width = 75
        '
        'PROVE
        '
        Me.PROVE.HeaderText = "PROVE."
        Me.PROVE.Name = "PROVE"
        '
        'eliminar
        '
        Me.eliminar.HeaderText = "ELM."
        Me.eliminar.Image = My.Resources.Resources.seleccionar_mano_23
        Me.eliminar.Name = "eliminar"
        Me.eliminar.Width = 35
        '
        'LabelX3
        '
        Me.LabelX3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(366, 594)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(78, 20)
        Me.LabelX3.TabIndex = 13
        Me.LabelX3.Text = "TOTAL A PAG."
        '
        'ttotal
        '
        Me.ttotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ttotal.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttotal.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttotal.Border.Class = "TextBoxBorder"
        Me.ttotal.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttotal.Border.PaddingLeft = 85
        Me.ttotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttotal.ForeColor = System.Drawing.Color.Black
        Me.ttotal.Location = New System.Drawing.Point(363, 577)
        Me.ttotal.Name = "ttotal"
        Me.ttotal.Size = New System.Drawing.Size(554, 53)
        Me.ttotal.TabIndex = 12
        Me.ttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tidoperacion
        '
        Me.tidoperacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tidoperacion.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.tidoperacion.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tidoperacion.Border.Class = "TextBoxBorder"
        Me.tidoperacion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tidoperacion.Border.PaddingLeft = 65
        Me.tidoperacion.Border.PaddingRight = 25
        Me.tidoperacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tidoperacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tidoperacion.Location = New System.Drawing.Point(652, 12)
        Me.tidoperacion.Name = "tidoperacion"
        Me.tidoperacion.ReadOnly = True
        Me.tidoperacion.Size = New System.Drawing.Size(270, 53)
        Me.tidoperacion.TabIndex = 10
        Me.tidoperacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX1
        '
        Me.LabelX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(655, 20)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 39)
        Me.LabelX1.TabIndex = 11
        Me.LabelX1.Text = "Num." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cotizacion"
        '
        'bbuscarcotizacion
        '
        Me.bbuscarcotizacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bbuscarcotizacion.BackgroundImage = My.Resources.Resources.buscar_23
        Me.bbuscarcotizacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bbuscarcotizacion.FlatAppearance.BorderSize = 0
        Me.bbuscarcotizacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscarcotizacion.Location = New System.Drawing.Point(897, 19)
        Me.bbuscarcotizacion.Name = "bbuscarcotizacion"
        Me.bbuscarcotizacion.Size = New System.Drawing.Size(20, 40)
        Me.bbuscarcotizacion.TabIndex = 12
        Me.bbuscarcotizacion.UseVisualStyleBackColor = True
        '
        'bnuevo
        '
        Me.bnuevo.BackColor = System.Drawing.SystemColors.Control
        Me.bnuevo.FlatAppearance.BorderSize = 0
        Me.bnuevo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bnuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnuevo.Image = My.Resources.Resources.nuevoagegar50
        Me.bnuevo.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.bnuevo.Location = New System.Drawing.Point(18, 12)
        Me.bnuevo.Name = "bnuevo"
        Me.bnuevo.Size = New System.Drawing.Size(139, 53)
        Me.bnuevo.TabIndex = 20
        Me.bnuevo.Text = "Nuevo"
        Me.bnuevo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bnuevo.UseVisualStyleBackColor = False
        '
        'bimprimir
        '
        Me.bimprimir.BackColor = System.Drawing.SystemColors.Control
        Me.bimprimir.FlatAppearance.BorderSize = 0
        Me.bimprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bimprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bimprimir.Image = My.Resources.Resources.impresora50
        Me.bimprimir.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.bimprimir.Location = New System.Drawing.Point(163, 12)
        Me.bimprimir.Name = "bimprimir"
        Me.bimprimir.Size = New System.Drawing.Size(139, 53)
        Me.bimprimir.TabIndex = 20
        Me.bimprimir.Text = "Imprimir"
        Me.bimprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bimprimir.UseVisualStyleBackColor = False
        '
        'bguardar
        '
        Me.bguardar.BackColor = System.Drawing.SystemColors.Control
        Me.bguardar.FlatAppearance.BorderSize = 0
        Me.bguardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bguardar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bguardar.Image = My.Resources.Resources.guardar2_50
        Me.bguardar.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.bguardar.Location = New System.Drawing.Point(308, 12)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(139, 53)
        Me.bguardar.TabIndex = 20
        Me.bguardar.Text = "Guardar"
        Me.bguardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bguardar.UseVisualStyleBackColor = False
        '
        'tgruposcostos
        '
        Me.tgruposcostos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tgruposcostos.Controls.Add(Me.LabelX7)
        Me.tgruposcostos.Controls.Add(Me.LabelX6)
        Me.tgruposcostos.Controls.Add(Me.tutilidad)
        Me.tgruposcostos.Controls.Add(Me.tcostos)
        Me.tgruposcostos.Location = New System.Drawing.Point(12, 564)
        Me.tgruposcostos.Name = "tgruposcostos"
        Me.tgruposcostos.Size = New System.Drawing.Size(219, 73)
        Me.tgruposcostos.TabIndex = 24
        Me.tgruposcostos.TabStop = False
        Me.tgruposcostos.Text = "-"
        Me.tgruposcostos.Visible = False
        '
        'LabelX7
        '
        Me.LabelX7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(15, 48)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(43, 12)
        Me.LabelX7.TabIndex = 22
        Me.LabelX7.Text = "Utilidad"
        '
        'LabelX6
        '
        Me.LabelX6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(15, 18)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(43, 12)
        Me.LabelX6.TabIndex = 22
        Me.LabelX6.Text = "Σ Costo"
        '
        'tutilidad
        '
        Me.tutilidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tutilidad.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tutilidad.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tutilidad.Border.Class = "TextBoxBorder"
        Me.tutilidad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tutilidad.Border.PaddingLeft = 60
        Me.tutilidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tutilidad.ForeColor = System.Drawing.Color.Black
        Me.tutilidad.Location = New System.Drawing.Point(6, 41)
        Me.tutilidad.Name = "tutilidad"
        Me.tutilidad.Size = New System.Drawing.Size(207, 26)
        Me.tutilidad.TabIndex = 21
        '
        'tcostos
        '
        Me.tcostos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tcostos.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcostos.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcostos.Border.Class = "TextBoxBorder"
        Me.tcostos.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcostos.Border.PaddingLeft = 60
        Me.tcostos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcostos.ForeColor = System.Drawing.Color.Black
        Me.tcostos.Location = New System.Drawing.Point(6, 11)
        Me.tcostos.Name = "tcostos"
        Me.tcostos.Size = New System.Drawing.Size(207, 26)
        Me.tcostos.TabIndex = 21
        '
        'tcomentario
        '
        Me.tcomentario.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tcomentario.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcomentario.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcomentario.Border.Class = "TextBoxBorder"
        Me.tcomentario.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcomentario.Border.PaddingLeft = 70
        Me.tcomentario.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcomentario.ForeColor = System.Drawing.Color.Black
        Me.tcomentario.Location = New System.Drawing.Point(441, 16)
        Me.tcomentario.Name = "tcomentario"
        Me.tcomentario.Size = New System.Drawing.Size(327, 26)
        Me.tcomentario.TabIndex = 21
        '
        'LabelX8
        '
        Me.LabelX8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(445, 21)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(63, 15)
        Me.LabelX8.TabIndex = 22
        Me.LabelX8.Text = "Comentario"
        '
        'f_cotizaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 643)
        Me.Controls.Add(Me.tgruposcostos)
        Me.Controls.Add(Me.bbuscarcotizacion)
        Me.Controls.Add(Me.bnuevo)
        Me.Controls.Add(Me.bimprimir)
        Me.Controls.Add(Me.bguardar)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.tidoperacion)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.ttotal)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "f_cotizaciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORMULARIO DE COTIZACIONES"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tgruposcostos.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tnombrecliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bbuscarclientes As System.Windows.Forms.Button
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tidcliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttotal As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tvence As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcondicion As System.Windows.Forms.ComboBox
    Friend WithEvents bguardar As System.Windows.Forms.Button
    Friend WithEvents tidoperacion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bbuscarcotizacion As System.Windows.Forms.Button
    Friend WithEvents bimprimir As System.Windows.Forms.Button
    Friend WithEvents bnuevo As System.Windows.Forms.Button
    Friend WithEvents bvercostos As System.Windows.Forms.Button
    Friend WithEvents tgruposcostos As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tutilidad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcostos As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DESCRIPCION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRECIOUNITARIO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MONTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents link As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents costo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents montocosto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROVE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eliminar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcomentario As DevComponents.DotNetBar.Controls.TextBoxX
End Class
