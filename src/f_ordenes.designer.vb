<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_ordenes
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.bgrupos = New System.Windows.Forms.ToolStripMenuItem()
        Me.bmesas = New System.Windows.Forms.ToolStripMenuItem()
        Me.batender = New System.Windows.Forms.ToolStripMenuItem()
        Me.blineatool = New System.Windows.Forms.ToolStripMenuItem()
        Me.bmesasactivas = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.bbloquear = New System.Windows.Forms.ToolStripMenuItem()
        Me.dconsulta = New System.Windows.Forms.DataGridView()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.COD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CANT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DESCRIPCION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.comanda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.destino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.comandado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mesa = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ELIMINAR = New System.Windows.Forms.DataGridViewImageColumn()
        Me.flpMain = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lpropina = New DevComponents.DotNetBar.LabelX()
        Me.bguardar = New System.Windows.Forms.Button()
        Me.tpropinavalor = New DevComponents.DotNetBar.LabelX()
        Me.tcargara = New DevComponents.DotNetBar.LabelX()
        Me.ttotal = New DevComponents.DotNetBar.LabelX()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tcodigodebarras = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.bbuscar = New System.Windows.Forms.Button()
        Me.tbuscarpersonalizado = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tprecioseleccionado = New System.Windows.Forms.Button()
        Me.bllevar = New System.Windows.Forms.Button()
        Me.bconsumiraqui = New System.Windows.Forms.Button()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.bmas = New System.Windows.Forms.Button()
        Me.bmenos = New System.Windows.Forms.Button()
        Me.tcantidad = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.dconsulta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bgrupos, Me.bmesas, Me.batender, Me.blineatool, Me.bmesasactivas, Me.ToolStripMenuItem1, Me.bbloquear})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(86, 649)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'bgrupos
        '
        Me.bgrupos.Image = My.Resources.Resources.vendedores50
        Me.bgrupos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bgrupos.Name = "bgrupos"
        Me.bgrupos.Size = New System.Drawing.Size(73, 69)
        Me.bgrupos.Text = "GRUPOS ▰"
        Me.bgrupos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'bmesas
        '
        Me.bmesas.Image = My.Resources.Resources.mesasx50
        Me.bmesas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bmesas.Name = "bmesas"
        Me.bmesas.Size = New System.Drawing.Size(73, 69)
        Me.bmesas.Text = "MESAS ▰"
        Me.bmesas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'batender
        '
        Me.batender.Image = My.Resources.Resources.atencionalclientex50
        Me.batender.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.batender.Name = "batender"
        Me.batender.Size = New System.Drawing.Size(73, 69)
        Me.batender.Text = "ATENDER"
        Me.batender.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'blineatool
        '
        Me.blineatool.Image = My.Resources.Resources.precuentaverificar_50
        Me.blineatool.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.blineatool.Name = "blineatool"
        Me.blineatool.Size = New System.Drawing.Size(73, 69)
        Me.blineatool.Text = "LINEAS"
        Me.blineatool.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'bmesasactivas
        '
        Me.bmesasactivas.Image = My.Resources.Resources.disponibles50
        Me.bmesasactivas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bmesasactivas.Name = "bmesasactivas"
        Me.bmesasactivas.Size = New System.Drawing.Size(73, 69)
        Me.bmesasactivas.Text = "ACTIVAS"
        Me.bmesasactivas.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bmesasactivas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.mesaocupadax50
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(73, 69)
        Me.ToolStripMenuItem1.Text = "OCUPADAS"
        Me.ToolStripMenuItem1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'bbloquear
        '
        Me.bbloquear.Image = My.Resources.Resources.bloquear_50
        Me.bbloquear.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bbloquear.Name = "bbloquear"
        Me.bbloquear.Size = New System.Drawing.Size(73, 69)
        Me.bbloquear.Text = "BLOQUEAR"
        Me.bbloquear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bbloquear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'dconsulta
        '
        Me.dconsulta.AllowUserToAddRows = False
        Me.dconsulta.AllowUserToDeleteRows = False
        Me.dconsulta.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dconsulta.Location = New System.Drawing.Point(0, 430)
        Me.dconsulta.Name = "dconsulta"
        Me.dconsulta.ReadOnly = True
        Me.dconsulta.Size = New System.Drawing.Size(75, 150)
        Me.dconsulta.TabIndex = 1
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        Me.ddatos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ddatos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ddatos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ddatos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.ddatos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ddatos.ColumnHeadersHeight = 25
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COD, Me.CANT, Me.DESCRIPCION, Me.MONTO, Me.id, Me.comanda, Me.destino, Me.comandado, Me.mesa, Me.ELIMINAR})
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(9, 100)
        Me.ddatos.Name = "ddatos"
        Me.ddatos.ReadOnly = True
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 70
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(376, 444)
        Me.ddatos.TabIndex = 5
        '
        'COD
        '
        Me.COD.HeaderText = "COD."
        Me.COD.Name = "COD"
        Me.COD.ReadOnly = True
        Me.COD.Visible = False
        Me.COD.Width = 50
        '
        'CANT
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.CANT.DefaultCellStyle = DataGridViewCellStyle2
        Me.CANT.HeaderText = "CANT."
        Me.CANT.Name = "CANT"
        Me.CANT.ReadOnly = True
        Me.CANT.Width = 50
        '
        'DESCRIPCION
        '
        Me.DESCRIPCION.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DESCRIPCION.HeaderText = "DESCRIPCION"
        Me.DESCRIPCION.Name = "DESCRIPCION"
        Me.DESCRIPCION.ReadOnly = True
        '
        'MONTO
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.MONTO.DefaultCellStyle = DataGridViewCellStyle3
        Me.MONTO.HeaderText = "MONTO"
        Me.MONTO.Name = "MONTO"
        Me.MONTO.ReadOnly = True
        Me.MONTO.Width = 50
        '
        'id
        '
        Me.id.HeaderText = "idmesa"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Visible = False
        Me.id.Width = 30
        '
        'comanda
        '
        Me.comanda.HeaderText = "comanda"
        Me.comanda.Name = "comanda"
        Me.comanda.ReadOnly = True
        Me.comanda.Visible = False
        Me.comanda.Width = 50
        '
        'destino
        '
        Me.destino.HeaderText = "destino"
        Me.destino.Name = "destino"
        Me.destino.ReadOnly = True
        Me.destino.Visible = False
        Me.destino.Width = 50
        '
        'comandado
        '
        Me.comandado.HeaderText = "comandado"
        Me.comandado.Name = "comandado"
        Me.comandado.ReadOnly = True
        Me.comandado.Visible = False
        Me.comandado.Width = 50
        '
        'mesa
        '
        Me.mesa.HeaderText = ""
        Me.mesa.Image = My.Resources.Resources.mesa_25
        Me.mesa.Name = "mesa"
        Me.mesa.ReadOnly = True
        Me.mesa.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.mesa.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.mesa.Width = 35
        '
        'ELIMINAR
        '
        Me.ELIMINAR.HeaderText = "ELM."
        Me.ELIMINAR.Image = My.Resources.Resources.delete25
        Me.ELIMINAR.Name = "ELIMINAR"
        Me.ELIMINAR.ReadOnly = True
        Me.ELIMINAR.Width = 60
        '
        'flpMain
        '
        Me.flpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.flpMain.AutoScroll = True
        Me.flpMain.BackColor = System.Drawing.SystemColors.Control
        Me.flpMain.Location = New System.Drawing.Point(7, 148)
        Me.flpMain.Name = "flpMain"
        Me.flpMain.Size = New System.Drawing.Size(576, 450)
        Me.flpMain.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.lpropina)
        Me.Panel1.Controls.Add(Me.bguardar)
        Me.Panel1.Controls.Add(Me.tpropinavalor)
        Me.Panel1.Controls.Add(Me.tcargara)
        Me.Panel1.Controls.Add(Me.ttotal)
        Me.Panel1.Controls.Add(Me.ddatos)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(675, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(391, 649)
        Me.Panel1.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.impresora50
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(11, 550)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(192, 86)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "PRECUENTA"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lpropina
        '
        Me.lpropina.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lpropina.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.lpropina.BackgroundStyle.Class = ""
        Me.lpropina.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lpropina.BackgroundStyle.PaddingRight = 10
        Me.lpropina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lpropina.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lpropina.Location = New System.Drawing.Point(73, 559)
        Me.lpropina.Name = "lpropina"
        Me.lpropina.Size = New System.Drawing.Size(240, 21)
        Me.lpropina.TabIndex = 10
        Me.lpropina.Text = "PROPINA"
        Me.lpropina.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'bguardar
        '
        Me.bguardar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bguardar.Image = My.Resources.Resources.impresora50
        Me.bguardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bguardar.Location = New System.Drawing.Point(11, 32)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(374, 62)
        Me.bguardar.TabIndex = 11
        Me.bguardar.Text = "COMANDAR"
        Me.bguardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bguardar.UseVisualStyleBackColor = True
        '
        'tpropinavalor
        '
        Me.tpropinavalor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tpropinavalor.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.tpropinavalor.BackgroundStyle.Class = ""
        Me.tpropinavalor.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tpropinavalor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpropinavalor.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tpropinavalor.Location = New System.Drawing.Point(287, 559)
        Me.tpropinavalor.Name = "tpropinavalor"
        Me.tpropinavalor.Size = New System.Drawing.Size(83, 21)
        Me.tpropinavalor.TabIndex = 10
        Me.tpropinavalor.Text = "0.00"
        Me.tpropinavalor.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tcargara
        '
        Me.tcargara.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.tcargara.BackgroundStyle.Class = ""
        Me.tcargara.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcargara.BackgroundStyle.PaddingRight = 10
        Me.tcargara.Font = New System.Drawing.Font("Microsoft Tai Le", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcargara.ForeColor = System.Drawing.Color.DarkOrange
        Me.tcargara.Location = New System.Drawing.Point(11, 12)
        Me.tcargara.Name = "tcargara"
        Me.tcargara.Size = New System.Drawing.Size(368, 18)
        Me.tcargara.TabIndex = 8
        Me.tcargara.Text = "MESA X"
        Me.tcargara.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ttotal
        '
        Me.ttotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ttotal.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.ttotal.BackgroundStyle.Class = ""
        Me.ttotal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttotal.BackgroundStyle.PaddingRight = 10
        Me.ttotal.Font = New System.Drawing.Font("Arial Black", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttotal.ForeColor = System.Drawing.Color.Black
        Me.ttotal.Location = New System.Drawing.Point(11, 593)
        Me.ttotal.Name = "ttotal"
        Me.ttotal.Size = New System.Drawing.Size(368, 47)
        Me.ttotal.TabIndex = 6
        Me.ttotal.Text = "$ 0.00"
        Me.ttotal.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(391, 649)
        Me.ShapeContainer2.TabIndex = 12
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.Color.DarkOrange
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 3
        Me.LineShape1.X2 = 3
        Me.LineShape1.Y1 = 8
        Me.LineShape1.Y2 = 643
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.tcodigodebarras)
        Me.Panel2.Controls.Add(Me.bbuscar)
        Me.Panel2.Controls.Add(Me.tbuscarpersonalizado)
        Me.Panel2.Controls.Add(Me.tprecioseleccionado)
        Me.Panel2.Controls.Add(Me.bllevar)
        Me.Panel2.Controls.Add(Me.bconsumiraqui)
        Me.Panel2.Controls.Add(Me.LabelX3)
        Me.Panel2.Controls.Add(Me.bmas)
        Me.Panel2.Controls.Add(Me.bmenos)
        Me.Panel2.Controls.Add(Me.flpMain)
        Me.Panel2.Controls.Add(Me.tcantidad)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(86, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(589, 649)
        Me.Panel2.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.codigodebarrasx100
        Me.PictureBox1.Location = New System.Drawing.Point(500, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(49, 42)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'tcodigodebarras
        '
        Me.tcodigodebarras.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcodigodebarras.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcodigodebarras.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcodigodebarras.Border.Class = "TextBoxBorder"
        Me.tcodigodebarras.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigodebarras.Border.PaddingLeft = 60
        Me.tcodigodebarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcodigodebarras.ForeColor = System.Drawing.Color.Black
        Me.tcodigodebarras.Location = New System.Drawing.Point(495, 39)
        Me.tcodigodebarras.Name = "tcodigodebarras"
        Me.tcodigodebarras.Size = New System.Drawing.Size(88, 49)
        Me.tcodigodebarras.TabIndex = 15
        Me.tcodigodebarras.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'bbuscar
        '
        Me.bbuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bbuscar.BackColor = System.Drawing.SystemColors.Control
        Me.bbuscar.FlatAppearance.BorderSize = 0
        Me.bbuscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscar.Image = My.Resources.Resources.buscar_23
        Me.bbuscar.Location = New System.Drawing.Point(516, 603)
        Me.bbuscar.Name = "bbuscar"
        Me.bbuscar.Size = New System.Drawing.Size(52, 38)
        Me.bbuscar.TabIndex = 14
        Me.bbuscar.UseVisualStyleBackColor = False
        '
        'tbuscarpersonalizado
        '
        Me.tbuscarpersonalizado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbuscarpersonalizado.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.tbuscarpersonalizado.Border.BackColor = System.Drawing.Color.Khaki
        Me.tbuscarpersonalizado.Border.Class = "RibbonGalleryContainer"
        Me.tbuscarpersonalizado.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbuscarpersonalizado.Border.MarginBottom = 11
        Me.tbuscarpersonalizado.Border.MarginLeft = 11
        Me.tbuscarpersonalizado.Border.MarginRight = 11
        Me.tbuscarpersonalizado.Border.MarginTop = 11
        Me.tbuscarpersonalizado.Border.PaddingRight = 50
        Me.tbuscarpersonalizado.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbuscarpersonalizado.ForeColor = System.Drawing.Color.Black
        Me.tbuscarpersonalizado.Location = New System.Drawing.Point(7, 602)
        Me.tbuscarpersonalizado.Name = "tbuscarpersonalizado"
        Me.tbuscarpersonalizado.Size = New System.Drawing.Size(561, 35)
        Me.tbuscarpersonalizado.TabIndex = 13
        Me.tbuscarpersonalizado.Tag = ""
        Me.tbuscarpersonalizado.WatermarkText = "Escribe el producto que buscas"
        '
        'tprecioseleccionado
        '
        Me.tprecioseleccionado.BackColor = System.Drawing.SystemColors.Control
        Me.tprecioseleccionado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tprecioseleccionado.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tprecioseleccionado.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tprecioseleccionado.Location = New System.Drawing.Point(7, 93)
        Me.tprecioseleccionado.Name = "tprecioseleccionado"
        Me.tprecioseleccionado.Size = New System.Drawing.Size(134, 49)
        Me.tprecioseleccionado.TabIndex = 12
        Me.tprecioseleccionado.Text = "Precio 1"
        Me.tprecioseleccionado.UseVisualStyleBackColor = False
        '
        'bllevar
        '
        Me.bllevar.BackColor = System.Drawing.SystemColors.Control
        Me.bllevar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bllevar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bllevar.Image = My.Resources.Resources.llevar25
        Me.bllevar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bllevar.Location = New System.Drawing.Point(147, 39)
        Me.bllevar.Name = "bllevar"
        Me.bllevar.Size = New System.Drawing.Size(103, 49)
        Me.bllevar.TabIndex = 12
        Me.bllevar.Text = "PARA " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LLEVAR"
        Me.bllevar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bllevar.UseVisualStyleBackColor = False
        '
        'bconsumiraqui
        '
        Me.bconsumiraqui.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.bconsumiraqui.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bconsumiraqui.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bconsumiraqui.Image = My.Resources.Resources.mesa_25
        Me.bconsumiraqui.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bconsumiraqui.Location = New System.Drawing.Point(7, 39)
        Me.bconsumiraqui.Name = "bconsumiraqui"
        Me.bconsumiraqui.Size = New System.Drawing.Size(134, 49)
        Me.bconsumiraqui.TabIndex = 12
        Me.bconsumiraqui.Text = "CONSUMIR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AQUI"
        Me.bconsumiraqui.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bconsumiraqui.UseVisualStyleBackColor = False
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(253, 12)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(236, 23)
        Me.LabelX3.TabIndex = 6
        Me.LabelX3.Text = "CANTIDAD"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'bmas
        '
        Me.bmas.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bmas.Location = New System.Drawing.Point(437, 42)
        Me.bmas.Name = "bmas"
        Me.bmas.Size = New System.Drawing.Size(40, 40)
        Me.bmas.TabIndex = 5
        Me.bmas.Text = "+"
        Me.bmas.UseVisualStyleBackColor = True
        '
        'bmenos
        '
        Me.bmenos.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bmenos.Location = New System.Drawing.Point(261, 42)
        Me.bmenos.Name = "bmenos"
        Me.bmenos.Size = New System.Drawing.Size(40, 40)
        Me.bmenos.TabIndex = 3
        Me.bmenos.Text = "-"
        Me.bmenos.UseVisualStyleBackColor = True
        '
        'tcantidad
        '
        Me.tcantidad.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcantidad.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcantidad.Border.Class = "TextBoxBorder"
        Me.tcantidad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcantidad.Border.PaddingLeft = 60
        Me.tcantidad.Border.PaddingRight = 60
        Me.tcantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcantidad.ForeColor = System.Drawing.Color.Black
        Me.tcantidad.Location = New System.Drawing.Point(253, 38)
        Me.tcantidad.Name = "tcantidad"
        Me.tcantidad.Size = New System.Drawing.Size(236, 49)
        Me.tcantidad.TabIndex = 4
        Me.tcantidad.Text = "1"
        Me.tcantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "ELM."
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources.delete25
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn1.Width = 60
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "ELM."
        Me.DataGridViewImageColumn2.Image = My.Resources.Resources.delete25
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Width = 60
        '
        'f_ordenes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1066, 649)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.dconsulta)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "f_ordenes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_ordenes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.dconsulta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents bmesas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents batender As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dconsulta As System.Windows.Forms.DataGridView
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents flpMain As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tcargara As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttotal As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents bmas As System.Windows.Forms.Button
    Friend WithEvents tcantidad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bmenos As System.Windows.Forms.Button
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bguardar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tpropinavalor As DevComponents.DotNetBar.LabelX
    Friend WithEvents bllevar As System.Windows.Forms.Button
    Friend WithEvents bconsumiraqui As System.Windows.Forms.Button
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents blineatool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents COD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CANT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DESCRIPCION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MONTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents comanda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents destino As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents comandado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mesa As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ELIMINAR As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bgrupos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bbloquear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bmesasactivas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bbuscar As System.Windows.Forms.Button
    Friend WithEvents tbuscarpersonalizado As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lpropina As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcodigodebarras As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tprecioseleccionado As System.Windows.Forms.Button

End Class
