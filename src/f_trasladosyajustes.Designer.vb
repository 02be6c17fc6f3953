<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_trasladosyajustes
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tpor = New System.Windows.Forms.ComboBox()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.ttipo = New System.Windows.Forms.ComboBox()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tdesde = New System.Windows.Forms.ComboBox()
        Me.bajustedeinventario = New System.Windows.Forms.RadioButton()
        Me.btrasladodeproductos = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tpara = New System.Windows.Forms.ComboBox()
        Me.tdescripcion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.CODIGO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CANTIDAD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DESCRIPCION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SUBTOTAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elm = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bitemcatalogo = New DevComponents.DotNetBar.ButtonX()
        Me.ttotal = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.tcodigodebarras = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.bguardar = New DevComponents.DotNetBar.ButtonX()
        Me.bnuevo = New DevComponents.DotNetBar.ButtonX()
        Me.bcrearmetodo = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tpor)
        Me.GroupBox2.Controls.Add(Me.LabelX5)
        Me.GroupBox2.Controls.Add(Me.ttipo)
        Me.GroupBox2.Controls.Add(Me.LabelX4)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 42)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(461, 63)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "METODO"
        '
        'tpor
        '
        Me.tpor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tpor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tpor.FormattingEnabled = True
        Me.tpor.Items.AddRange(New Object() {"ENTRADA", "SALIDA"})
        Me.tpor.Location = New System.Drawing.Point(199, 26)
        Me.tpor.Name = "tpor"
        Me.tpor.Size = New System.Drawing.Size(256, 24)
        Me.tpor.TabIndex = 35
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(161, 26)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(69, 23)
        Me.LabelX5.TabIndex = 44
        Me.LabelX5.Text = "POR :"
        '
        'ttipo
        '
        Me.ttipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ttipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.ttipo.FormattingEnabled = True
        Me.ttipo.Items.AddRange(New Object() {"ENTRADA", "SALIDA"})
        Me.ttipo.Location = New System.Drawing.Point(45, 26)
        Me.ttipo.Name = "ttipo"
        Me.ttipo.Size = New System.Drawing.Size(105, 24)
        Me.ttipo.TabIndex = 35
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(7, 26)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(69, 23)
        Me.LabelX4.TabIndex = 44
        Me.LabelX4.Text = "TIPO"
        '
        'tdesde
        '
        Me.tdesde.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tdesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tdesde.FormattingEnabled = True
        Me.tdesde.Location = New System.Drawing.Point(59, 28)
        Me.tdesde.Name = "tdesde"
        Me.tdesde.Size = New System.Drawing.Size(156, 24)
        Me.tdesde.TabIndex = 35
        '
        'bajustedeinventario
        '
        Me.bajustedeinventario.AutoSize = True
        Me.bajustedeinventario.BackColor = System.Drawing.Color.Cornsilk
        Me.bajustedeinventario.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bajustedeinventario.Location = New System.Drawing.Point(19, 12)
        Me.bajustedeinventario.Name = "bajustedeinventario"
        Me.bajustedeinventario.Size = New System.Drawing.Size(176, 24)
        Me.bajustedeinventario.TabIndex = 44
        Me.bajustedeinventario.TabStop = True
        Me.bajustedeinventario.Text = "Ajustes de Inventario"
        Me.bajustedeinventario.UseVisualStyleBackColor = False
        '
        'btrasladodeproductos
        '
        Me.btrasladodeproductos.AutoSize = True
        Me.btrasladodeproductos.BackColor = System.Drawing.Color.Transparent
        Me.btrasladodeproductos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btrasladodeproductos.ForeColor = System.Drawing.Color.Black
        Me.btrasladodeproductos.Location = New System.Drawing.Point(486, 12)
        Me.btrasladodeproductos.Name = "btrasladodeproductos"
        Me.btrasladodeproductos.Size = New System.Drawing.Size(186, 24)
        Me.btrasladodeproductos.TabIndex = 44
        Me.btrasladodeproductos.TabStop = True
        Me.btrasladodeproductos.Text = "Traslado de Productos"
        Me.btrasladodeproductos.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelX2)
        Me.GroupBox1.Controls.Add(Me.LabelX1)
        Me.GroupBox1.Controls.Add(Me.tpara)
        Me.GroupBox1.Controls.Add(Me.tdesde)
        Me.GroupBox1.Location = New System.Drawing.Point(478, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(469, 63)
        Me.GroupBox1.TabIndex = 43
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DESTINOS"
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(248, 27)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(45, 23)
        Me.LabelX2.TabIndex = 44
        Me.LabelX2.Text = "Para"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(8, 28)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(45, 23)
        Me.LabelX1.TabIndex = 44
        Me.LabelX1.Text = "Desde : "
        '
        'tpara
        '
        Me.tpara.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tpara.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.tpara.FormattingEnabled = True
        Me.tpara.Location = New System.Drawing.Point(299, 27)
        Me.tpara.Name = "tpara"
        Me.tpara.Size = New System.Drawing.Size(156, 24)
        Me.tpara.TabIndex = 35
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
        Me.tdescripcion.Border.PaddingLeft = 150
        Me.tdescripcion.Border.PaddingRight = 30
        Me.tdescripcion.Enabled = False
        Me.tdescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tdescripcion.ForeColor = System.Drawing.Color.Black
        Me.tdescripcion.Location = New System.Drawing.Point(11, 111)
        Me.tdescripcion.Name = "tdescripcion"
        Me.tdescripcion.Size = New System.Drawing.Size(936, 26)
        Me.tdescripcion.TabIndex = 44
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(19, 115)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(130, 17)
        Me.LabelX3.TabIndex = 44
        Me.LabelX3.Text = "DESCRIPCION DES."
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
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
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CODIGO, Me.CANTIDAD, Me.DESCRIPCION, Me.PV, Me.SUBTOTAL, Me.elm})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle3
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(94, 143)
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
        Me.ddatos.Size = New System.Drawing.Size(853, 302)
        Me.ddatos.TabIndex = 45
        '
        'CODIGO
        '
        Me.CODIGO.HeaderText = "CODIGO"
        Me.CODIGO.Name = "CODIGO"
        '
        'CANTIDAD
        '
        Me.CANTIDAD.HeaderText = "CANTIDAD"
        Me.CANTIDAD.Name = "CANTIDAD"
        '
        'DESCRIPCION
        '
        Me.DESCRIPCION.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DESCRIPCION.HeaderText = "DESCRIPCION"
        Me.DESCRIPCION.Name = "DESCRIPCION"
        '
        'PV
        '
        Me.PV.HeaderText = "PRECIO VENTA"
        Me.PV.Name = "PV"
        '
        'SUBTOTAL
        '
        Me.SUBTOTAL.HeaderText = "SUB TOTAL"
        Me.SUBTOTAL.Name = "SUBTOTAL"
        '
        'elm
        '
        Me.elm.HeaderText = "ELM."
        Me.elm.Image = My.Resources.Resources.delete25
        Me.elm.Name = "elm"
        Me.elm.Width = 30
        '
        'bitemcatalogo
        '
        Me.bitemcatalogo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bitemcatalogo.BackColor = System.Drawing.Color.Cornsilk
        Me.bitemcatalogo.Enabled = False
        Me.bitemcatalogo.Image = My.Resources.Resources.catalogo23
        Me.bitemcatalogo.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.bitemcatalogo.Location = New System.Drawing.Point(11, 143)
        Me.bitemcatalogo.Name = "bitemcatalogo"
        Me.bitemcatalogo.Size = New System.Drawing.Size(77, 45)
        Me.bitemcatalogo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bitemcatalogo.TabIndex = 46
        Me.bitemcatalogo.Text = "+ Item" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Catalogo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.bitemcatalogo.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'ttotal
        '
        '
        '
        '
        Me.ttotal.BackgroundStyle.Class = ""
        Me.ttotal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttotal.Location = New System.Drawing.Point(666, 473)
        Me.ttotal.Name = "ttotal"
        Me.ttotal.Size = New System.Drawing.Size(281, 23)
        Me.ttotal.TabIndex = 44
        Me.ttotal.Text = "TOTAL : $ 0"
        Me.ttotal.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX28
        '
        '
        '
        '
        Me.LabelX28.BackgroundStyle.Class = ""
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Image = My.Resources.Resources.qr_23
        Me.LabelX28.Location = New System.Drawing.Point(10, 194)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(77, 23)
        Me.LabelX28.TabIndex = 48
        Me.LabelX28.Text = "X COD ↓"
        '
        'tcodigodebarras
        '
        Me.tcodigodebarras.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcodigodebarras.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcodigodebarras.Border.Class = "TextBoxBorder"
        Me.tcodigodebarras.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigodebarras.Enabled = False
        Me.tcodigodebarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcodigodebarras.ForeColor = System.Drawing.Color.Black
        Me.tcodigodebarras.Location = New System.Drawing.Point(10, 223)
        Me.tcodigodebarras.Name = "tcodigodebarras"
        Me.tcodigodebarras.Size = New System.Drawing.Size(77, 26)
        Me.tcodigodebarras.TabIndex = 47
        '
        'bguardar
        '
        Me.bguardar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bguardar.BackColor = System.Drawing.Color.DarkOrange
        Me.bguardar.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.bguardar.Image = My.Resources.Resources.emisor50
        Me.bguardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.bguardar.Location = New System.Drawing.Point(199, 451)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(101, 45)
        Me.bguardar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bguardar.TabIndex = 46
        Me.bguardar.Text = "Guardar"
        Me.bguardar.TextColor = System.Drawing.Color.White
        '
        'bnuevo
        '
        Me.bnuevo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bnuevo.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.bnuevo.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.bnuevo.Image = My.Resources.Resources.guardar2_50
        Me.bnuevo.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.bnuevo.Location = New System.Drawing.Point(94, 451)
        Me.bnuevo.Name = "bnuevo"
        Me.bnuevo.Size = New System.Drawing.Size(101, 45)
        Me.bnuevo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bnuevo.TabIndex = 46
        Me.bnuevo.Text = "Nuevo"
        Me.bnuevo.TextColor = System.Drawing.Color.White
        '
        'bcrearmetodo
        '
        Me.bcrearmetodo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.bcrearmetodo.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.bcrearmetodo.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.bcrearmetodo.Image = My.Resources.Resources.emisor50
        Me.bcrearmetodo.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.bcrearmetodo.Location = New System.Drawing.Point(306, 451)
        Me.bcrearmetodo.Name = "bcrearmetodo"
        Me.bcrearmetodo.Size = New System.Drawing.Size(101, 45)
        Me.bcrearmetodo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bcrearmetodo.TabIndex = 46
        Me.bcrearmetodo.Text = "Crear Metoos"
        Me.bcrearmetodo.TextColor = System.Drawing.Color.White
        '
        'f_trasladosyajustes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(959, 508)
        Me.Controls.Add(Me.LabelX28)
        Me.Controls.Add(Me.tcodigodebarras)
        Me.Controls.Add(Me.ttotal)
        Me.Controls.Add(Me.bnuevo)
        Me.Controls.Add(Me.bcrearmetodo)
        Me.Controls.Add(Me.bguardar)
        Me.Controls.Add(Me.bitemcatalogo)
        Me.Controls.Add(Me.btrasladodeproductos)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.bajustedeinventario)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.tdescripcion)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "f_trasladosyajustes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_trasladosyajustes"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btrasladodeproductos As System.Windows.Forms.RadioButton
    Friend WithEvents bajustedeinventario As System.Windows.Forms.RadioButton
    Friend WithEvents tdesde As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tpara As System.Windows.Forms.ComboBox
    Friend WithEvents tdescripcion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttipo As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents tpor As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bitemcatalogo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ttotal As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcodigodebarras As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bguardar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents bnuevo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CODIGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CANTIDAD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DESCRIPCION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SUBTOTAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elm As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bcrearmetodo As DevComponents.DotNetBar.ButtonX
End Class
