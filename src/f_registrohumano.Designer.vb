<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_registrohumano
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tpais = New System.Windows.Forms.ComboBox()
        Me.tpaiscodigo = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tid = New DevComponents.DotNetBar.LabelX()
        Me.bnuevo = New System.Windows.Forms.Button()
        Me.bguardar = New System.Windows.Forms.Button()
        Me.bbuscaractividad = New System.Windows.Forms.Button()
        Me.tmunicipio = New System.Windows.Forms.ComboBox()
        Me.tdepartamento = New System.Windows.Forms.ComboBox()
        Me.tmunicipio_codigo = New DevComponents.DotNetBar.LabelX()
        Me.tdepto_codigo = New DevComponents.DotNetBar.LabelX()
        Me.tactividad_codigo = New DevComponents.DotNetBar.LabelX()
        Me.tactividad = New System.Windows.Forms.ComboBox()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX11 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX7 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tnit = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.tfiltroactividad = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tnrc = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ttelefono = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdui = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.tcorreo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdireccion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tnombrecliente = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ttipo = New DevComponents.DotNetBar.LabelX()
        Me.tvendedor = New System.Windows.Forms.Button()
        Me.tproveedor = New System.Windows.Forms.Button()
        Me.tcliente = New System.Windows.Forms.Button()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DuiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeptoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeptocodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CiudadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CiudadcodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DireccionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CorreoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoactividadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActividadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ObservacionesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ver = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ELIMINAR = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.ClientesTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.clientesTableAdapter()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.tbuscarregistros = New System.Windows.Forms.Button()
        Me.tbuscar = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.tpais)
        Me.GroupBox2.Controls.Add(Me.tpaiscodigo)
        Me.GroupBox2.Controls.Add(Me.LabelX14)
        Me.GroupBox2.Controls.Add(Me.TextBoxX1)
        Me.GroupBox2.Controls.Add(Me.tid)
        Me.GroupBox2.Controls.Add(Me.bnuevo)
        Me.GroupBox2.Controls.Add(Me.bguardar)
        Me.GroupBox2.Controls.Add(Me.bbuscaractividad)
        Me.GroupBox2.Controls.Add(Me.tmunicipio)
        Me.GroupBox2.Controls.Add(Me.tdepartamento)
        Me.GroupBox2.Controls.Add(Me.tmunicipio_codigo)
        Me.GroupBox2.Controls.Add(Me.tdepto_codigo)
        Me.GroupBox2.Controls.Add(Me.tactividad_codigo)
        Me.GroupBox2.Controls.Add(Me.tactividad)
        Me.GroupBox2.Controls.Add(Me.LabelX11)
        Me.GroupBox2.Controls.Add(Me.LabelX7)
        Me.GroupBox2.Controls.Add(Me.TextBoxX11)
        Me.GroupBox2.Controls.Add(Me.TextBoxX7)
        Me.GroupBox2.Controls.Add(Me.LabelX4)
        Me.GroupBox2.Controls.Add(Me.tnit)
        Me.GroupBox2.Controls.Add(Me.LabelX12)
        Me.GroupBox2.Controls.Add(Me.LabelX10)
        Me.GroupBox2.Controls.Add(Me.LabelX9)
        Me.GroupBox2.Controls.Add(Me.LabelX6)
        Me.GroupBox2.Controls.Add(Me.LabelX3)
        Me.GroupBox2.Controls.Add(Me.tfiltroactividad)
        Me.GroupBox2.Controls.Add(Me.tnrc)
        Me.GroupBox2.Controls.Add(Me.ttelefono)
        Me.GroupBox2.Controls.Add(Me.TextBoxX6)
        Me.GroupBox2.Controls.Add(Me.tdui)
        Me.GroupBox2.Controls.Add(Me.LabelX8)
        Me.GroupBox2.Controls.Add(Me.LabelX5)
        Me.GroupBox2.Controls.Add(Me.LabelX2)
        Me.GroupBox2.Controls.Add(Me.tcorreo)
        Me.GroupBox2.Controls.Add(Me.tdireccion)
        Me.GroupBox2.Controls.Add(Me.tnombrecliente)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(971, 546)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DATOS GENERALES DEL RECEPTOR"
        '
        'tpais
        '
        Me.tpais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tpais.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tpais.FormattingEnabled = True
        Me.tpais.Location = New System.Drawing.Point(74, 328)
        Me.tpais.Name = "tpais"
        Me.tpais.Size = New System.Drawing.Size(463, 24)
        Me.tpais.TabIndex = 11
        '
        'tpaiscodigo
        '
        Me.tpaiscodigo.BackColor = System.Drawing.SystemColors.Control
        Me.tpaiscodigo.BackgroundStyle.Class = ""
        Me.tpaiscodigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tpaiscodigo.Location = New System.Drawing.Point(543, 333)
        Me.tpaiscodigo.Name = "tpaiscodigo"
        Me.tpaiscodigo.Size = New System.Drawing.Size(24, 12)
        Me.tpaiscodigo.TabIndex = 21
        Me.tpaiscodigo.Text = "00"
        Me.tpaiscodigo.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(26, 329)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(42, 20)
        Me.LabelX14.TabIndex = 20
        Me.LabelX14.Text = "PAIS"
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
        Me.TextBoxX1.Border.PaddingLeft = 60
        Me.TextBoxX1.Border.PaddingRight = 30
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(16, 326)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(553, 26)
        Me.TextBoxX1.TabIndex = 19
        '
        'tid
        '
        Me.tid.BackgroundStyle.Class = ""
        Me.tid.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tid.ForeColor = System.Drawing.SystemColors.Control
        Me.tid.Location = New System.Drawing.Point(125, 16)
        Me.tid.Name = "tid"
        Me.tid.Size = New System.Drawing.Size(208, 23)
        Me.tid.TabIndex = 18
        Me.tid.Text = "0"
        '
        'bnuevo
        '
        Me.bnuevo.FlatAppearance.BorderSize = 0
        Me.bnuevo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bnuevo.Image = My.Resources.Resources.catalogo23
        Me.bnuevo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bnuevo.Location = New System.Drawing.Point(19, 15)
        Me.bnuevo.Name = "bnuevo"
        Me.bnuevo.Size = New System.Drawing.Size(92, 23)
        Me.bnuevo.TabIndex = 13
        Me.bnuevo.Text = "Nuevo"
        Me.bnuevo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bnuevo.UseVisualStyleBackColor = True
        '
        'bguardar
        '
        Me.bguardar.FlatAppearance.BorderSize = 0
        Me.bguardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bguardar.Image = My.Resources.Resources.guardar_x23
        Me.bguardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bguardar.Location = New System.Drawing.Point(486, 13)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(84, 23)
        Me.bguardar.TabIndex = 12
        Me.bguardar.Text = "Guardar"
        Me.bguardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bguardar.UseVisualStyleBackColor = True
        '
        'bbuscaractividad
        '
        Me.bbuscaractividad.BackColor = System.Drawing.Color.White
        Me.bbuscaractividad.FlatAppearance.BorderSize = 0
        Me.bbuscaractividad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscaractividad.Image = My.Resources.Resources.buscar_23
        Me.bbuscaractividad.Location = New System.Drawing.Point(543, 298)
        Me.bbuscaractividad.Name = "bbuscaractividad"
        Me.bbuscaractividad.Size = New System.Drawing.Size(23, 23)
        Me.bbuscaractividad.TabIndex = 16
        Me.bbuscaractividad.UseVisualStyleBackColor = False
        '
        'tmunicipio
        '
        Me.tmunicipio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tmunicipio.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tmunicipio.FormattingEnabled = True
        Me.tmunicipio.Location = New System.Drawing.Point(379, 170)
        Me.tmunicipio.Name = "tmunicipio"
        Me.tmunicipio.Size = New System.Drawing.Size(161, 24)
        Me.tmunicipio.TabIndex = 8
        '
        'tdepartamento
        '
        Me.tdepartamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tdepartamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tdepartamento.FormattingEnabled = True
        Me.tdepartamento.Location = New System.Drawing.Point(379, 139)
        Me.tdepartamento.Name = "tdepartamento"
        Me.tdepartamento.Size = New System.Drawing.Size(165, 24)
        Me.tdepartamento.TabIndex = 7
        '
        'tmunicipio_codigo
        '
        Me.tmunicipio_codigo.BackColor = System.Drawing.SystemColors.Control
        Me.tmunicipio_codigo.BackgroundStyle.Class = ""
        Me.tmunicipio_codigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tmunicipio_codigo.Location = New System.Drawing.Point(544, 176)
        Me.tmunicipio_codigo.Name = "tmunicipio_codigo"
        Me.tmunicipio_codigo.Size = New System.Drawing.Size(24, 12)
        Me.tmunicipio_codigo.TabIndex = 14
        Me.tmunicipio_codigo.Text = "00"
        Me.tmunicipio_codigo.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tdepto_codigo
        '
        Me.tdepto_codigo.BackColor = System.Drawing.SystemColors.Control
        Me.tdepto_codigo.BackgroundStyle.Class = ""
        Me.tdepto_codigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdepto_codigo.Location = New System.Drawing.Point(542, 145)
        Me.tdepto_codigo.Name = "tdepto_codigo"
        Me.tdepto_codigo.Size = New System.Drawing.Size(24, 12)
        Me.tdepto_codigo.TabIndex = 14
        Me.tdepto_codigo.Text = "00"
        Me.tdepto_codigo.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tactividad_codigo
        '
        Me.tactividad_codigo.BackColor = System.Drawing.SystemColors.Control
        Me.tactividad_codigo.BackgroundStyle.Class = ""
        Me.tactividad_codigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tactividad_codigo.Location = New System.Drawing.Point(514, 240)
        Me.tactividad_codigo.Name = "tactividad_codigo"
        Me.tactividad_codigo.Size = New System.Drawing.Size(52, 20)
        Me.tactividad_codigo.TabIndex = 14
        Me.tactividad_codigo.Text = "00000"
        Me.tactividad_codigo.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tactividad
        '
        Me.tactividad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tactividad.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tactividad.FormattingEnabled = True
        Me.tactividad.Location = New System.Drawing.Point(74, 266)
        Me.tactividad.Name = "tactividad"
        Me.tactividad.Size = New System.Drawing.Size(494, 24)
        Me.tactividad.TabIndex = 9
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(23, 268)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(45, 20)
        Me.LabelX11.TabIndex = 7
        Me.LabelX11.Text = "GIRO"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(325, 172)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(53, 20)
        Me.LabelX7.TabIndex = 13
        Me.LabelX7.Text = "MUN."
        '
        'TextBoxX11
        '
        Me.TextBoxX11.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX11.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX11.Border.Class = "TextBoxBorder"
        Me.TextBoxX11.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX11.Border.PaddingLeft = 60
        Me.TextBoxX11.Border.PaddingRight = 100
        Me.TextBoxX11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX11.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX11.Location = New System.Drawing.Point(17, 265)
        Me.TextBoxX11.Name = "TextBoxX11"
        Me.TextBoxX11.Size = New System.Drawing.Size(553, 26)
        Me.TextBoxX11.TabIndex = 6
        '
        'TextBoxX7
        '
        Me.TextBoxX7.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX7.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX7.Border.Class = "TextBoxBorder"
        Me.TextBoxX7.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX7.Border.PaddingLeft = 60
        Me.TextBoxX7.Border.PaddingRight = 30
        Me.TextBoxX7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX7.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX7.Location = New System.Drawing.Point(319, 169)
        Me.TextBoxX7.Name = "TextBoxX7"
        Me.TextBoxX7.Size = New System.Drawing.Size(251, 26)
        Me.TextBoxX7.TabIndex = 12
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(22, 172)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(50, 20)
        Me.LabelX4.TabIndex = 11
        Me.LabelX4.Text = "NIT [F1]"
        '
        'tnit
        '
        Me.tnit.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tnit.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tnit.Border.Class = "TextBoxBorder"
        Me.tnit.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnit.Border.PaddingLeft = 60
        Me.tnit.Border.PaddingRight = 25
        Me.tnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnit.ForeColor = System.Drawing.Color.Black
        Me.tnit.Location = New System.Drawing.Point(16, 169)
        Me.tnit.Name = "tnit"
        Me.tnit.Size = New System.Drawing.Size(251, 26)
        Me.tnit.TabIndex = 4
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(23, 299)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(51, 20)
        Me.LabelX12.TabIndex = 9
        Me.LabelX12.Text = "Filtro Act."
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(21, 202)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(51, 20)
        Me.LabelX10.TabIndex = 9
        Me.LabelX10.Text = "NRC"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(20, 231)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(48, 20)
        Me.LabelX9.TabIndex = 9
        Me.LabelX9.Text = "TEL."
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(325, 141)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(56, 20)
        Me.LabelX6.TabIndex = 9
        Me.LabelX6.Text = "DEPTO."
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(22, 143)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(56, 20)
        Me.LabelX3.TabIndex = 9
        Me.LabelX3.Text = "DUI"
        '
        'tfiltroactividad
        '
        Me.tfiltroactividad.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tfiltroactividad.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tfiltroactividad.Border.Class = "TextBoxBorder"
        Me.tfiltroactividad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tfiltroactividad.Border.PaddingLeft = 60
        Me.tfiltroactividad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfiltroactividad.ForeColor = System.Drawing.Color.Black
        Me.tfiltroactividad.Location = New System.Drawing.Point(17, 296)
        Me.tfiltroactividad.Name = "tfiltroactividad"
        Me.tfiltroactividad.Size = New System.Drawing.Size(553, 26)
        Me.tfiltroactividad.TabIndex = 10
        '
        'tnrc
        '
        Me.tnrc.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tnrc.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tnrc.Border.Class = "TextBoxBorder"
        Me.tnrc.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnrc.Border.PaddingLeft = 60
        Me.tnrc.Border.PaddingRight = 25
        Me.tnrc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnrc.ForeColor = System.Drawing.Color.Black
        Me.tnrc.Location = New System.Drawing.Point(16, 199)
        Me.tnrc.Name = "tnrc"
        Me.tnrc.Size = New System.Drawing.Size(251, 26)
        Me.tnrc.TabIndex = 5
        '
        'ttelefono
        '
        Me.ttelefono.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttelefono.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttelefono.Border.Class = "TextBoxBorder"
        Me.ttelefono.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttelefono.Border.PaddingLeft = 60
        Me.ttelefono.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttelefono.ForeColor = System.Drawing.Color.Black
        Me.ttelefono.Location = New System.Drawing.Point(16, 228)
        Me.ttelefono.Name = "ttelefono"
        Me.ttelefono.Size = New System.Drawing.Size(251, 26)
        Me.ttelefono.TabIndex = 6
        '
        'TextBoxX6
        '
        Me.TextBoxX6.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX6.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX6.Border.Class = "TextBoxBorder"
        Me.TextBoxX6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX6.Border.PaddingLeft = 60
        Me.TextBoxX6.Border.PaddingRight = 30
        Me.TextBoxX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX6.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX6.Location = New System.Drawing.Point(319, 138)
        Me.TextBoxX6.Name = "TextBoxX6"
        Me.TextBoxX6.Size = New System.Drawing.Size(251, 26)
        Me.TextBoxX6.TabIndex = 8
        '
        'tdui
        '
        Me.tdui.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tdui.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdui.Border.Class = "TextBoxBorder"
        Me.tdui.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdui.Border.PaddingLeft = 60
        Me.tdui.Border.PaddingRight = 25
        Me.tdui.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdui.ForeColor = System.Drawing.Color.Black
        Me.tdui.Location = New System.Drawing.Point(16, 140)
        Me.tdui.Name = "tdui"
        Me.tdui.Size = New System.Drawing.Size(251, 26)
        Me.tdui.TabIndex = 3
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(19, 104)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(127, 20)
        Me.LabelX8.TabIndex = 7
        Me.LabelX8.Text = "CORREO ELEC."
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(19, 75)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(127, 20)
        Me.LabelX5.TabIndex = 7
        Me.LabelX5.Text = "DIRECCION"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(19, 46)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(127, 20)
        Me.LabelX2.TabIndex = 7
        Me.LabelX2.Text = "NOMBRE / CLIENTE"
        '
        'tcorreo
        '
        Me.tcorreo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcorreo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcorreo.Border.Class = "TextBoxBorder"
        Me.tcorreo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcorreo.Border.PaddingLeft = 135
        Me.tcorreo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcorreo.ForeColor = System.Drawing.Color.Black
        Me.tcorreo.Location = New System.Drawing.Point(13, 101)
        Me.tcorreo.Name = "tcorreo"
        Me.tcorreo.Size = New System.Drawing.Size(556, 26)
        Me.tcorreo.TabIndex = 2
        '
        'tdireccion
        '
        Me.tdireccion.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tdireccion.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdireccion.Border.Class = "TextBoxBorder"
        Me.tdireccion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdireccion.Border.PaddingLeft = 135
        Me.tdireccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdireccion.ForeColor = System.Drawing.Color.Black
        Me.tdireccion.Location = New System.Drawing.Point(13, 72)
        Me.tdireccion.Name = "tdireccion"
        Me.tdireccion.Size = New System.Drawing.Size(556, 26)
        Me.tdireccion.TabIndex = 1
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
        Me.tnombrecliente.Location = New System.Drawing.Point(13, 43)
        Me.tnombrecliente.Name = "tnombrecliente"
        Me.tnombrecliente.Size = New System.Drawing.Size(556, 26)
        Me.tnombrecliente.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelX1)
        Me.GroupBox1.Controls.Add(Me.ttipo)
        Me.GroupBox1.Controls.Add(Me.tvendedor)
        Me.GroupBox1.Controls.Add(Me.tproveedor)
        Me.GroupBox1.Controls.Add(Me.tcliente)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(977, 76)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TIPO DE REGISTRO"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(573, 13)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(395, 27)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "Se registrara el nuevo registro como :"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'ttipo
        '
        Me.ttipo.BackgroundStyle.Class = ""
        Me.ttipo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttipo.ForeColor = System.Drawing.Color.Chocolate
        Me.ttipo.Location = New System.Drawing.Point(575, 40)
        Me.ttipo.Name = "ttipo"
        Me.ttipo.Size = New System.Drawing.Size(390, 27)
        Me.ttipo.TabIndex = 1
        Me.ttipo.Text = "Pruve de texto"
        Me.ttipo.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tvendedor
        '
        Me.tvendedor.BackColor = System.Drawing.Color.White
        Me.tvendedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvendedor.Location = New System.Drawing.Point(265, 19)
        Me.tvendedor.Name = "tvendedor"
        Me.tvendedor.Size = New System.Drawing.Size(120, 48)
        Me.tvendedor.TabIndex = 0
        Me.tvendedor.Text = "Vendedor"
        Me.tvendedor.UseVisualStyleBackColor = False
        '
        'tproveedor
        '
        Me.tproveedor.BackColor = System.Drawing.Color.White
        Me.tproveedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tproveedor.Location = New System.Drawing.Point(139, 19)
        Me.tproveedor.Name = "tproveedor"
        Me.tproveedor.Size = New System.Drawing.Size(120, 48)
        Me.tproveedor.TabIndex = 0
        Me.tproveedor.Text = "Proveedor"
        Me.tproveedor.UseVisualStyleBackColor = False
        '
        'tcliente
        '
        Me.tcliente.BackColor = System.Drawing.Color.Cornsilk
        Me.tcliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcliente.Location = New System.Drawing.Point(13, 19)
        Me.tcliente.Name = "tcliente"
        Me.tcliente.Size = New System.Drawing.Size(120, 48)
        Me.tcliente.TabIndex = 0
        Me.tcliente.Text = "Cliente"
        Me.tcliente.UseVisualStyleBackColor = False
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ddatos.AutoGenerateColumns = False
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
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn, Me.DuiDataGridViewTextBoxColumn, Me.NitDataGridViewTextBoxColumn, Me.DeptoDataGridViewTextBoxColumn, Me.DeptocodigoDataGridViewTextBoxColumn, Me.CiudadDataGridViewTextBoxColumn, Me.CiudadcodigoDataGridViewTextBoxColumn, Me.DireccionDataGridViewTextBoxColumn, Me.TelefonoDataGridViewTextBoxColumn, Me.CorreoDataGridViewTextBoxColumn, Me.NrcDataGridViewTextBoxColumn, Me.CodigoactividadDataGridViewTextBoxColumn, Me.ActividadDataGridViewTextBoxColumn, Me.TipoDataGridViewTextBoxColumn, Me.ObservacionesDataGridViewTextBoxColumn, Me.ver, Me.Column1, Me.ELIMINAR})
        Me.ddatos.DataSource = Me.ClientesBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle6
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(9, 213)
        Me.ddatos.Name = "ddatos"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 30
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(977, 459)
        Me.ddatos.TabIndex = 12
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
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
        'DuiDataGridViewTextBoxColumn
        '
        Me.DuiDataGridViewTextBoxColumn.DataPropertyName = "dui"
        Me.DuiDataGridViewTextBoxColumn.HeaderText = "DUI"
        Me.DuiDataGridViewTextBoxColumn.Name = "DuiDataGridViewTextBoxColumn"
        '
        'NitDataGridViewTextBoxColumn
        '
        Me.NitDataGridViewTextBoxColumn.DataPropertyName = "nit"
        Me.NitDataGridViewTextBoxColumn.HeaderText = "NIT"
        Me.NitDataGridViewTextBoxColumn.Name = "NitDataGridViewTextBoxColumn"
        '
        'DeptoDataGridViewTextBoxColumn
        '
        Me.DeptoDataGridViewTextBoxColumn.DataPropertyName = "depto"
        Me.DeptoDataGridViewTextBoxColumn.HeaderText = "DEPTO"
        Me.DeptoDataGridViewTextBoxColumn.Name = "DeptoDataGridViewTextBoxColumn"
        Me.DeptoDataGridViewTextBoxColumn.Visible = False
        '
        'DeptocodigoDataGridViewTextBoxColumn
        '
        Me.DeptocodigoDataGridViewTextBoxColumn.DataPropertyName = "depto_codigo"
        Me.DeptocodigoDataGridViewTextBoxColumn.HeaderText = "depto_codigo"
        Me.DeptocodigoDataGridViewTextBoxColumn.Name = "DeptocodigoDataGridViewTextBoxColumn"
        Me.DeptocodigoDataGridViewTextBoxColumn.Visible = False
        '
        'CiudadDataGridViewTextBoxColumn
        '
        Me.CiudadDataGridViewTextBoxColumn.DataPropertyName = "ciudad"
        Me.CiudadDataGridViewTextBoxColumn.HeaderText = "CIUDAD"
        Me.CiudadDataGridViewTextBoxColumn.Name = "CiudadDataGridViewTextBoxColumn"
        Me.CiudadDataGridViewTextBoxColumn.Visible = False
        '
        'CiudadcodigoDataGridViewTextBoxColumn
        '
        Me.CiudadcodigoDataGridViewTextBoxColumn.DataPropertyName = "ciudad_codigo"
        Me.CiudadcodigoDataGridViewTextBoxColumn.HeaderText = "ciudad_codigo"
        Me.CiudadcodigoDataGridViewTextBoxColumn.Name = "CiudadcodigoDataGridViewTextBoxColumn"
        Me.CiudadcodigoDataGridViewTextBoxColumn.Visible = False
        '
        'DireccionDataGridViewTextBoxColumn
        '
        Me.DireccionDataGridViewTextBoxColumn.DataPropertyName = "direccion"
        Me.DireccionDataGridViewTextBoxColumn.HeaderText = "DIRECCION"
        Me.DireccionDataGridViewTextBoxColumn.Name = "DireccionDataGridViewTextBoxColumn"
        Me.DireccionDataGridViewTextBoxColumn.Visible = False
        '
        'TelefonoDataGridViewTextBoxColumn
        '
        Me.TelefonoDataGridViewTextBoxColumn.DataPropertyName = "telefono"
        Me.TelefonoDataGridViewTextBoxColumn.HeaderText = "TELEFONO"
        Me.TelefonoDataGridViewTextBoxColumn.Name = "TelefonoDataGridViewTextBoxColumn"
        '
        'CorreoDataGridViewTextBoxColumn
        '
        Me.CorreoDataGridViewTextBoxColumn.DataPropertyName = "correo"
        Me.CorreoDataGridViewTextBoxColumn.HeaderText = "CORREO"
        Me.CorreoDataGridViewTextBoxColumn.Name = "CorreoDataGridViewTextBoxColumn"
        '
        'NrcDataGridViewTextBoxColumn
        '
        Me.NrcDataGridViewTextBoxColumn.DataPropertyName = "nrc"
        Me.NrcDataGridViewTextBoxColumn.HeaderText = "NRC"
        Me.NrcDataGridViewTextBoxColumn.Name = "NrcDataGridViewTextBoxColumn"
        '
        'CodigoactividadDataGridViewTextBoxColumn
        '
        Me.CodigoactividadDataGridViewTextBoxColumn.DataPropertyName = "codigo_actividad"
        Me.CodigoactividadDataGridViewTextBoxColumn.HeaderText = "codigo_actividad"
        Me.CodigoactividadDataGridViewTextBoxColumn.Name = "CodigoactividadDataGridViewTextBoxColumn"
        Me.CodigoactividadDataGridViewTextBoxColumn.Visible = False
        '
        'ActividadDataGridViewTextBoxColumn
        '
        Me.ActividadDataGridViewTextBoxColumn.DataPropertyName = "actividad"
        Me.ActividadDataGridViewTextBoxColumn.HeaderText = "ACTIVIDAD"
        Me.ActividadDataGridViewTextBoxColumn.Name = "ActividadDataGridViewTextBoxColumn"
        Me.ActividadDataGridViewTextBoxColumn.Visible = False
        '
        'TipoDataGridViewTextBoxColumn
        '
        Me.TipoDataGridViewTextBoxColumn.DataPropertyName = "tipo"
        Me.TipoDataGridViewTextBoxColumn.HeaderText = "TIPO"
        Me.TipoDataGridViewTextBoxColumn.Name = "TipoDataGridViewTextBoxColumn"
        Me.TipoDataGridViewTextBoxColumn.Visible = False
        '
        'ObservacionesDataGridViewTextBoxColumn
        '
        Me.ObservacionesDataGridViewTextBoxColumn.DataPropertyName = "observaciones"
        Me.ObservacionesDataGridViewTextBoxColumn.HeaderText = "observaciones"
        Me.ObservacionesDataGridViewTextBoxColumn.Name = "ObservacionesDataGridViewTextBoxColumn"
        Me.ObservacionesDataGridViewTextBoxColumn.Visible = False
        '
        'ver
        '
        Me.ver.HeaderText = "VER"
        Me.ver.Image = My.Resources.Resources.ver_25
        Me.ver.Name = "ver"
        Me.ver.Width = 30
        '
        'Column1
        '
        Me.Column1.HeaderText = "OBT."
        Me.Column1.Image = My.Resources.Resources.guardar_x23
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 30
        '
        'ELIMINAR
        '
        Me.ELIMINAR.HeaderText = "ELM."
        Me.ELIMINAR.Image = My.Resources.Resources.delete25
        Me.ELIMINAR.Name = "ELIMINAR"
        Me.ELIMINAR.Width = 30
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
        'ClientesTableAdapter
        '
        Me.ClientesTableAdapter.ClearBeforeFill = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.tbuscarregistros)
        Me.GroupBox3.Controls.Add(Me.tbuscar)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 162)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(974, 45)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Busqueda"
        '
        'tbuscarregistros
        '
        Me.tbuscarregistros.FlatAppearance.BorderSize = 0
        Me.tbuscarregistros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbuscarregistros.Image = My.Resources.Resources.buscar_23
        Me.tbuscarregistros.Location = New System.Drawing.Point(939, 16)
        Me.tbuscarregistros.Name = "tbuscarregistros"
        Me.tbuscarregistros.Size = New System.Drawing.Size(23, 23)
        Me.tbuscarregistros.TabIndex = 17
        Me.tbuscarregistros.UseVisualStyleBackColor = True
        '
        'tbuscar
        '
        Me.tbuscar.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tbuscar.Border.Class = "RibbonGalleryContainer"
        Me.tbuscar.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbuscar.ForeColor = System.Drawing.Color.Black
        Me.tbuscar.Location = New System.Drawing.Point(7, 17)
        Me.tbuscar.Name = "tbuscar"
        Me.tbuscar.Size = New System.Drawing.Size(926, 23)
        Me.tbuscar.TabIndex = 14
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "VER"
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.ver_25
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 30
        '
        'ExpandablePanel1
        '
        '
        '
        '
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ExpandablePanel1.Controls.Add(Me.GroupBox2)
        Me.ExpandablePanel1.Expanded = False
        Me.ExpandablePanel1.ExpandedBounds = New System.Drawing.Rectangle(9, 97, 977, 582)
        Me.ExpandablePanel1.Location = New System.Drawing.Point(9, 97)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(977, 50)
        '
        '
        '
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.Color = System.Drawing.SystemColors.ControlLightLight
        Me.ExpandablePanel1.Style.BackColor2.Color = System.Drawing.SystemColors.ControlLightLight
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.Color = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        Me.ExpandablePanel1.TabIndex = 14
        Me.ExpandablePanel1.TitleHeight = 50
        '
        '
        '
        Me.ExpandablePanel1.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "REGISTRO"
        '
        'f_registrohumano
        '
        Me.AcceptButton = Me.tbuscarregistros
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(993, 684)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "f_registrohumano"
        Me.Text = "f_vendedores"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bguardar As System.Windows.Forms.Button
    Friend WithEvents tmunicipio As System.Windows.Forms.ComboBox
    Friend WithEvents tdepartamento As System.Windows.Forms.ComboBox
    Friend WithEvents tmunicipio_codigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents tdepto_codigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX7 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tnit As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tnrc As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ttelefono As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX6 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdui As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcorreo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdireccion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tnombrecliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bbuscaractividad As System.Windows.Forms.Button
    Friend WithEvents tactividad_codigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents tactividad As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX11 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tvendedor As System.Windows.Forms.Button
    Friend WithEvents tproveedor As System.Windows.Forms.Button
    Friend WithEvents tcliente As System.Windows.Forms.Button
    Friend WithEvents ttipo As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bnuevo As System.Windows.Forms.Button
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tfiltroactividad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientesTableAdapter As DTE_Pro.dteproDataSetTableAdapters.clientesTableAdapter
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tbuscarregistros As System.Windows.Forms.Button
    Friend WithEvents tbuscar As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tid As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents tpais As System.Windows.Forms.ComboBox
    Friend WithEvents tpaiscodigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DuiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeptoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeptocodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CiudadDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CiudadcodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DireccionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelefonoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CorreoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NrcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoactividadDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActividadDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservacionesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ver As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ELIMINAR As System.Windows.Forms.DataGridViewImageColumn
End Class
