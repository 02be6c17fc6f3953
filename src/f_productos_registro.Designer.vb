<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_productos_registro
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
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tum = New System.Windows.Forms.ComboBox()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tdescripcion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.tcodigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.tlinea = New System.Windows.Forms.ComboBox()
        Me.tcosto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.tp1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.tp2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.tp3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.bbuscarlinea = New System.Windows.Forms.Button()
        Me.bnuevo = New DevComponents.DotNetBar.ButtonX()
        Me.bguardar = New DevComponents.DotNetBar.ButtonX()
        Me.tid = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tlink = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.ttipodeventapredeterminada = New System.Windows.Forms.ComboBox()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.bborrarlink = New System.Windows.Forms.Button()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.tcomandar = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.timpresoras = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.bagregar_atributoinventario = New System.Windows.Forms.LinkLabel()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.CODIGO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDESCRIPCION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CELIMINAR = New System.Windows.Forms.DataGridViewImageColumn()
        Me.tmostrarenweb = New System.Windows.Forms.CheckBox()
        Me.texistencia = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tmostrarexistenciasmayoresa = New DevComponents.DotNetBar.LabelX()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tum
        '
        Me.tum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tum.Enabled = False
        Me.tum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tum.FormattingEnabled = True
        Me.tum.Items.AddRange(New Object() {"AFECTAS", "GRAVADAS", "NO SUJETAS"})
        Me.tum.Location = New System.Drawing.Point(488, 156)
        Me.tum.Name = "tum"
        Me.tum.Size = New System.Drawing.Size(55, 24)
        Me.tum.TabIndex = 3
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(456, 156)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(39, 20)
        Me.LabelX4.TabIndex = 71
        Me.LabelX4.Text = "UNIDAD MED."
        '
        'TextBoxX1
        '
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX1.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX1.Border.Class = "RibbonGalleryContainer"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Border.PaddingLeft = 135
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(533, 155)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(63, 26)
        Me.TextBoxX1.TabIndex = 70
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(22, 53)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(90, 20)
        Me.LabelX1.TabIndex = 73
        Me.LabelX1.Text = "DESCRIPCION"
        '
        'tdescripcion
        '
        Me.tdescripcion.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tdescripcion.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdescripcion.Border.Class = "RibbonGalleryContainer"
        Me.tdescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdescripcion.Border.PaddingLeft = 135
        Me.tdescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tdescripcion.ForeColor = System.Drawing.Color.Black
        Me.tdescripcion.Location = New System.Drawing.Point(16, 51)
        Me.tdescripcion.Name = "tdescripcion"
        Me.tdescripcion.Size = New System.Drawing.Size(886, 26)
        Me.tdescripcion.TabIndex = 1
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(22, 21)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(109, 20)
        Me.LabelX3.TabIndex = 77
        Me.LabelX3.Text = "CODIGO"
        '
        'tcodigo
        '
        Me.tcodigo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcodigo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcodigo.Border.Class = "RibbonGalleryContainer"
        Me.tcodigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigo.Border.PaddingLeft = 135
        Me.tcodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tcodigo.ForeColor = System.Drawing.Color.Black
        Me.tcodigo.Location = New System.Drawing.Point(16, 19)
        Me.tcodigo.Name = "tcodigo"
        Me.tcodigo.Size = New System.Drawing.Size(886, 26)
        Me.tcodigo.TabIndex = 0
        '
        'TextBoxX4
        '
        Me.TextBoxX4.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX4.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX4.Border.Class = "RibbonGalleryContainer"
        Me.TextBoxX4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX4.Border.PaddingLeft = 135
        Me.TextBoxX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.TextBoxX4.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX4.Location = New System.Drawing.Point(613, 81)
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.Size = New System.Drawing.Size(291, 26)
        Me.TextBoxX4.TabIndex = 70
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(619, 85)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(90, 20)
        Me.LabelX6.TabIndex = 71
        Me.LabelX6.Text = "LINEA"
        '
        'tlinea
        '
        Me.tlinea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tlinea.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tlinea.FormattingEnabled = True
        Me.tlinea.Location = New System.Drawing.Point(751, 82)
        Me.tlinea.Name = "tlinea"
        Me.tlinea.Size = New System.Drawing.Size(151, 24)
        Me.tlinea.TabIndex = 4
        '
        'tcosto
        '
        Me.tcosto.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcosto.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcosto.Border.Class = "RibbonGalleryContainer"
        Me.tcosto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcosto.Border.PaddingLeft = 135
        Me.tcosto.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tcosto.ForeColor = System.Drawing.Color.Black
        Me.tcosto.Location = New System.Drawing.Point(16, 81)
        Me.tcosto.Name = "tcosto"
        Me.tcosto.Size = New System.Drawing.Size(290, 26)
        Me.tcosto.TabIndex = 2
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(23, 83)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(109, 20)
        Me.LabelX7.TabIndex = 75
        Me.LabelX7.Text = "COSTO"
        '
        'tp1
        '
        Me.tp1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tp1.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tp1.Border.Class = "RibbonGalleryContainer"
        Me.tp1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tp1.Border.PaddingLeft = 135
        Me.tp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tp1.ForeColor = System.Drawing.Color.Black
        Me.tp1.Location = New System.Drawing.Point(17, 124)
        Me.tp1.Name = "tp1"
        Me.tp1.Size = New System.Drawing.Size(289, 26)
        Me.tp1.TabIndex = 5
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(24, 126)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(71, 20)
        Me.LabelX9.TabIndex = 75
        Me.LabelX9.Text = "PRECIO 1"
        '
        'tp2
        '
        Me.tp2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tp2.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tp2.Border.Class = "RibbonGalleryContainer"
        Me.tp2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tp2.Border.PaddingLeft = 135
        Me.tp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tp2.ForeColor = System.Drawing.Color.Black
        Me.tp2.Location = New System.Drawing.Point(17, 156)
        Me.tp2.Name = "tp2"
        Me.tp2.Size = New System.Drawing.Size(289, 26)
        Me.tp2.TabIndex = 6
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(24, 158)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(71, 20)
        Me.LabelX10.TabIndex = 75
        Me.LabelX10.Text = "PRECIO 2"
        '
        'tp3
        '
        Me.tp3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tp3.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tp3.Border.Class = "RibbonGalleryContainer"
        Me.tp3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tp3.Border.PaddingLeft = 135
        Me.tp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tp3.ForeColor = System.Drawing.Color.Black
        Me.tp3.Location = New System.Drawing.Point(17, 188)
        Me.tp3.Name = "tp3"
        Me.tp3.Size = New System.Drawing.Size(289, 26)
        Me.tp3.TabIndex = 7
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(24, 190)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(71, 20)
        Me.LabelX11.TabIndex = 75
        Me.LabelX11.Text = "PRECIO 3"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(26, Byte), Integer)))
        '
        'bbuscarlinea
        '
        Me.bbuscarlinea.FlatAppearance.BorderSize = 0
        Me.bbuscarlinea.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscarlinea.Image = My.Resources.Resources.buscar_23
        Me.bbuscarlinea.Location = New System.Drawing.Point(721, 82)
        Me.bbuscarlinea.Name = "bbuscarlinea"
        Me.bbuscarlinea.Size = New System.Drawing.Size(23, 23)
        Me.bbuscarlinea.TabIndex = 78
        Me.bbuscarlinea.UseVisualStyleBackColor = True
        '
        'bnuevo
        '
        Me.bnuevo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bnuevo.BackColor = System.Drawing.Color.Cornsilk
        Me.bnuevo.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.bnuevo.Image = My.Resources.Resources.nuevoagegar50
        Me.bnuevo.Location = New System.Drawing.Point(17, 488)
        Me.bnuevo.Name = "bnuevo"
        Me.bnuevo.Size = New System.Drawing.Size(289, 48)
        Me.bnuevo.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.bnuevo.TabIndex = 10
        Me.bnuevo.Text = "Nuevo"
        Me.bnuevo.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'bguardar
        '
        Me.bguardar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bguardar.BackColor = System.Drawing.Color.Cornsilk
        Me.bguardar.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.bguardar.Image = My.Resources.Resources.guardar2_50
        Me.bguardar.Location = New System.Drawing.Point(316, 488)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(593, 46)
        Me.bguardar.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.bguardar.TabIndex = 9
        Me.bguardar.Text = "Registrar"
        Me.bguardar.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'tid
        '
        Me.tid.BackgroundStyle.Class = ""
        Me.tid.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tid.Location = New System.Drawing.Point(968, 385)
        Me.tid.Name = "tid"
        Me.tid.Size = New System.Drawing.Size(75, 23)
        Me.tid.TabIndex = 79
        Me.tid.Text = "0"
        Me.tid.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(769, 123)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(133, 124)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'tlink
        '
        Me.tlink.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tlink.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tlink.Border.Class = "RibbonGalleryContainer"
        Me.tlink.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tlink.Border.PaddingLeft = 85
        Me.tlink.Border.PaddingRight = 70
        Me.tlink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tlink.ForeColor = System.Drawing.Color.Black
        Me.tlink.Location = New System.Drawing.Point(316, 123)
        Me.tlink.Multiline = True
        Me.tlink.Name = "tlink"
        Me.tlink.Size = New System.Drawing.Size(428, 124)
        Me.tlink.TabIndex = 8
        Me.tlink.WatermarkText = "https:// ....."
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(323, 131)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(67, 48)
        Me.LabelX2.TabIndex = 75
        Me.LabelX2.Text = "URL O LINK " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DE LA IMAGEN " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A CARGAR DEL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & _
            "RODUCTO"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ttipodeventapredeterminada
        '
        Me.ttipodeventapredeterminada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ttipodeventapredeterminada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.ttipodeventapredeterminada.FormattingEnabled = True
        Me.ttipodeventapredeterminada.Items.AddRange(New Object() {"AFECTAS", "EXENTAS", "NO SUJETAS"})
        Me.ttipodeventapredeterminada.Location = New System.Drawing.Point(454, 82)
        Me.ttipodeventapredeterminada.Name = "ttipodeventapredeterminada"
        Me.ttipodeventapredeterminada.Size = New System.Drawing.Size(151, 24)
        Me.ttipodeventapredeterminada.TabIndex = 3
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(324, 84)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(90, 20)
        Me.LabelX5.TabIndex = 83
        Me.LabelX5.Text = "TIPO DE VTA."
        '
        'TextBoxX2
        '
        Me.TextBoxX2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX2.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX2.Border.Class = "RibbonGalleryContainer"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.Border.PaddingLeft = 135
        Me.TextBoxX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.TextBoxX2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX2.Location = New System.Drawing.Point(316, 81)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(291, 26)
        Me.TextBoxX2.TabIndex = 82
        '
        'bborrarlink
        '
        Me.bborrarlink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bborrarlink.FlatAppearance.BorderSize = 0
        Me.bborrarlink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bborrarlink.Image = My.Resources.Resources.delete25
        Me.bborrarlink.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bborrarlink.Location = New System.Drawing.Point(678, 146)
        Me.bborrarlink.Name = "bborrarlink"
        Me.bborrarlink.Size = New System.Drawing.Size(59, 83)
        Me.bborrarlink.TabIndex = 84
        Me.bborrarlink.Text = "Borrar Link"
        Me.bborrarlink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bborrarlink.UseVisualStyleBackColor = True
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(26, 223)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(71, 20)
        Me.LabelX8.TabIndex = 86
        Me.LabelX8.Text = "COMANDAR"
        '
        'tcomandar
        '
        Me.tcomandar.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcomandar.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcomandar.Border.Class = "RibbonGalleryContainer"
        Me.tcomandar.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcomandar.Border.PaddingLeft = 135
        Me.tcomandar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tcomandar.ForeColor = System.Drawing.Color.Black
        Me.tcomandar.Location = New System.Drawing.Point(19, 221)
        Me.tcomandar.Name = "tcomandar"
        Me.tcomandar.Size = New System.Drawing.Size(289, 26)
        Me.tcomandar.TabIndex = 85
        '
        'timpresoras
        '
        Me.timpresoras.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.timpresoras.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timpresoras.FormattingEnabled = True
        Me.timpresoras.Location = New System.Drawing.Point(155, 220)
        Me.timpresoras.Name = "timpresoras"
        Me.timpresoras.Size = New System.Drawing.Size(151, 26)
        Me.timpresoras.TabIndex = 87
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bagregar_atributoinventario)
        Me.GroupBox1.Controls.Add(Me.ddatos)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 259)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(739, 216)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ATRIBUTO DE INVENTARIO"
        '
        'bagregar_atributoinventario
        '
        Me.bagregar_atributoinventario.AutoSize = True
        Me.bagregar_atributoinventario.Location = New System.Drawing.Point(7, 19)
        Me.bagregar_atributoinventario.Name = "bagregar_atributoinventario"
        Me.bagregar_atributoinventario.Size = New System.Drawing.Size(44, 13)
        Me.bagregar_atributoinventario.TabIndex = 12
        Me.bagregar_atributoinventario.TabStop = True
        Me.bagregar_atributoinventario.Text = "Agregar"
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.ddatos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ddatos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ddatos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.ScrollBar
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CODIGO, Me.cantidad, Me.CDESCRIPCION, Me.CELIMINAR})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle19
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(10, 50)
        Me.ddatos.Name = "ddatos"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 23
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(718, 160)
        Me.ddatos.TabIndex = 11
        '
        'CODIGO
        '
        Me.CODIGO.HeaderText = "CODIGO"
        Me.CODIGO.Name = "CODIGO"
        Me.CODIGO.Width = 75
        '
        'cantidad
        '
        Me.cantidad.HeaderText = "CANTIDAD"
        Me.cantidad.Name = "cantidad"
        Me.cantidad.Width = 75
        '
        'CDESCRIPCION
        '
        Me.CDESCRIPCION.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CDESCRIPCION.HeaderText = "DESCRIPCION"
        Me.CDESCRIPCION.Name = "CDESCRIPCION"
        '
        'CELIMINAR
        '
        Me.CELIMINAR.HeaderText = "ELM."
        Me.CELIMINAR.Image = My.Resources.Resources.seleccionar_mano_23
        Me.CELIMINAR.Name = "CELIMINAR"
        Me.CELIMINAR.Width = 35
        '
        'tmostrarenweb
        '
        Me.tmostrarenweb.AutoSize = True
        Me.tmostrarenweb.Location = New System.Drawing.Point(10, 37)
        Me.tmostrarenweb.Name = "tmostrarenweb"
        Me.tmostrarenweb.Size = New System.Drawing.Size(120, 30)
        Me.tmostrarenweb.TabIndex = 92
        Me.tmostrarenweb.Text = "Mostrar el producto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en web"
        Me.tmostrarenweb.UseVisualStyleBackColor = True
        '
        'texistencia
        '
        Me.texistencia.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.texistencia.Border.BackColor = System.Drawing.SystemColors.Control
        Me.texistencia.Border.Class = "RibbonGalleryContainer"
        Me.texistencia.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.texistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texistencia.ForeColor = System.Drawing.Color.Teal
        Me.texistencia.Location = New System.Drawing.Point(8, 113)
        Me.texistencia.Name = "texistencia"
        Me.texistencia.Size = New System.Drawing.Size(122, 37)
        Me.texistencia.TabIndex = 7
        '
        'tmostrarexistenciasmayoresa
        '
        Me.tmostrarexistenciasmayoresa.BackgroundStyle.Class = ""
        Me.tmostrarexistenciasmayoresa.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tmostrarexistenciasmayoresa.Location = New System.Drawing.Point(10, 76)
        Me.tmostrarexistenciasmayoresa.Name = "tmostrarexistenciasmayoresa"
        Me.tmostrarexistenciasmayoresa.Size = New System.Drawing.Size(113, 31)
        Me.tmostrarexistenciasmayoresa.TabIndex = 75
        Me.tmostrarexistenciasmayoresa.Text = "Mostrar existencias " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mayores a :  (en web)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tmostrarexistenciasmayoresa)
        Me.GroupBox2.Controls.Add(Me.tmostrarenweb)
        Me.GroupBox2.Controls.Add(Me.texistencia)
        Me.GroupBox2.Location = New System.Drawing.Point(761, 259)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(148, 216)
        Me.GroupBox2.TabIndex = 93
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tienda Electronica (Web)"
        '
        'f_productos_registro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 546)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.timpresoras)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.tcomandar)
        Me.Controls.Add(Me.bborrarlink)
        Me.Controls.Add(Me.ttipodeventapredeterminada)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.TextBoxX2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.bnuevo)
        Me.Controls.Add(Me.tid)
        Me.Controls.Add(Me.bbuscarlinea)
        Me.Controls.Add(Me.bguardar)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.tcodigo)
        Me.Controls.Add(Me.LabelX11)
        Me.Controls.Add(Me.LabelX10)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX9)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.tp3)
        Me.Controls.Add(Me.tp2)
        Me.Controls.Add(Me.tlink)
        Me.Controls.Add(Me.tp1)
        Me.Controls.Add(Me.tcosto)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.tdescripcion)
        Me.Controls.Add(Me.tlinea)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.TextBoxX4)
        Me.Controls.Add(Me.tum)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.TextBoxX1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f_productos_registro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "REGISTRO DE PRODUCTOS"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tum As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tdescripcion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcodigo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tlinea As System.Windows.Forms.ComboBox
    Friend WithEvents tcosto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tp1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tp2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tp3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bguardar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents bbuscarlinea As System.Windows.Forms.Button
    Friend WithEvents bnuevo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents tid As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tlink As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttipodeventapredeterminada As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bborrarlink As System.Windows.Forms.Button
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcomandar As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents timpresoras As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents CODIGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CDESCRIPCION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CELIMINAR As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bagregar_atributoinventario As System.Windows.Forms.LinkLabel
    Friend WithEvents tmostrarenweb As System.Windows.Forms.CheckBox
    Friend WithEvents texistencia As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tmostrarexistenciasmayoresa As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
