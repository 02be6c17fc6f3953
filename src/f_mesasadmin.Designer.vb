<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_mesasadmin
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
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.COD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CANT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VALOR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GRUPO = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.OrdgruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.mesa = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ELIMINAR = New System.Windows.Forms.DataGridViewImageColumn()
        Me.tdescripcion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.bagregar = New System.Windows.Forms.Button()
        Me.Ord_gruposTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.ord_gruposTableAdapter()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.tpropina = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.bguardarpropina = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.bocupadas = New System.Windows.Forms.Button()
        Me.blibres = New System.Windows.Forms.Button()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdgruposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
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
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COD, Me.CANT, Me.VALOR, Me.GRUPO, Me.mesa, Me.ELIMINAR})
        Me.ddatos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(0, 67)
        Me.ddatos.Name = "ddatos"
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 60
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(812, 554)
        Me.ddatos.TabIndex = 6
        '
        'COD
        '
        Me.COD.HeaderText = "ID"
        Me.COD.Name = "COD"
        Me.COD.Visible = False
        Me.COD.Width = 50
        '
        'CANT
        '
        Me.CANT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.CANT.DefaultCellStyle = DataGridViewCellStyle2
        Me.CANT.HeaderText = "DESCRIPCION"
        Me.CANT.Name = "CANT"
        '
        'VALOR
        '
        Me.VALOR.HeaderText = "VALOR"
        Me.VALOR.Name = "VALOR"
        Me.VALOR.Width = 85
        '
        'GRUPO
        '
        Me.GRUPO.DataSource = Me.OrdgruposBindingSource
        Me.GRUPO.DisplayMember = "nombre"
        Me.GRUPO.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.GRUPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GRUPO.HeaderText = "GRUPO"
        Me.GRUPO.Name = "GRUPO"
        Me.GRUPO.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GRUPO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'OrdgruposBindingSource
        '
        Me.OrdgruposBindingSource.DataMember = "ord_grupos"
        Me.OrdgruposBindingSource.DataSource = Me.DteproDataSet
        '
        'DteproDataSet
        '
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'mesa
        '
        Me.mesa.HeaderText = ""
        Me.mesa.Image = My.Resources.Resources.mesa_25
        Me.mesa.Name = "mesa"
        Me.mesa.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.mesa.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.mesa.Width = 35
        '
        'ELIMINAR
        '
        Me.ELIMINAR.HeaderText = "ELM."
        Me.ELIMINAR.Image = My.Resources.Resources.delete25
        Me.ELIMINAR.Name = "ELIMINAR"
        Me.ELIMINAR.Width = 60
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
        Me.tdescripcion.Border.PaddingLeft = 150
        Me.tdescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdescripcion.ForeColor = System.Drawing.Color.Black
        Me.tdescripcion.Location = New System.Drawing.Point(8, 12)
        Me.tdescripcion.Name = "tdescripcion"
        Me.tdescripcion.Size = New System.Drawing.Size(385, 49)
        Me.tdescripcion.TabIndex = 7
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.BackgroundStyle.PaddingRight = 10
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(17, 19)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(111, 34)
        Me.LabelX1.TabIndex = 11
        Me.LabelX1.Text = "DESCRIBE LA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NUEVA MESA"
        '
        'bagregar
        '
        Me.bagregar.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.bagregar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bagregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bagregar.Image = My.Resources.Resources.mesa_25
        Me.bagregar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bagregar.Location = New System.Drawing.Point(399, 12)
        Me.bagregar.Name = "bagregar"
        Me.bagregar.Size = New System.Drawing.Size(160, 49)
        Me.bagregar.TabIndex = 14
        Me.bagregar.Text = "AGREGAR"
        Me.bagregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bagregar.UseVisualStyleBackColor = False
        '
        'Ord_gruposTableAdapter
        '
        Me.Ord_gruposTableAdapter.ClearBeforeFill = True
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Gold
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.BackgroundStyle.PaddingRight = 10
        Me.LabelX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(14, 22)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(111, 34)
        Me.LabelX2.TabIndex = 16
        Me.LabelX2.Text = "VALOR DE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PROPINA %"
        '
        'tpropina
        '
        Me.tpropina.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tpropina.Border.BackColor = System.Drawing.Color.Gold
        Me.tpropina.Border.Class = "TextBoxBorder"
        Me.tpropina.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tpropina.Border.PaddingLeft = 150
        Me.tpropina.Border.PaddingRight = 170
        Me.tpropina.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpropina.ForeColor = System.Drawing.Color.Black
        Me.tpropina.Location = New System.Drawing.Point(5, 14)
        Me.tpropina.Name = "tpropina"
        Me.tpropina.Size = New System.Drawing.Size(551, 49)
        Me.tpropina.TabIndex = 15
        '
        'bguardarpropina
        '
        Me.bguardarpropina.BackColor = System.Drawing.Color.Gold
        Me.bguardarpropina.FlatAppearance.BorderSize = 0
        Me.bguardarpropina.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bguardarpropina.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bguardarpropina.Image = My.Resources.Resources.mesa_25
        Me.bguardarpropina.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bguardarpropina.Location = New System.Drawing.Point(397, 18)
        Me.bguardarpropina.Name = "bguardarpropina"
        Me.bguardarpropina.Size = New System.Drawing.Size(151, 40)
        Me.bguardarpropina.TabIndex = 14
        Me.bguardarpropina.Text = "GUARDAR"
        Me.bguardarpropina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bguardarpropina.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.Controls.Add(Me.bguardarpropina)
        Me.Panel1.Controls.Add(Me.LabelX2)
        Me.Panel1.Controls.Add(Me.tpropina)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 621)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(812, 75)
        Me.Panel1.TabIndex = 17
        '
        'bocupadas
        '
        Me.bocupadas.BackColor = System.Drawing.Color.Tomato
        Me.bocupadas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bocupadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bocupadas.ForeColor = System.Drawing.Color.White
        Me.bocupadas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bocupadas.Location = New System.Drawing.Point(565, 12)
        Me.bocupadas.Name = "bocupadas"
        Me.bocupadas.Size = New System.Drawing.Size(111, 49)
        Me.bocupadas.TabIndex = 14
        Me.bocupadas.Text = "VER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OCUPADAS"
        Me.bocupadas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bocupadas.UseVisualStyleBackColor = False
        '
        'blibres
        '
        Me.blibres.BackColor = System.Drawing.Color.GreenYellow
        Me.blibres.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.blibres.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blibres.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.blibres.Location = New System.Drawing.Point(682, 12)
        Me.blibres.Name = "blibres"
        Me.blibres.Size = New System.Drawing.Size(111, 49)
        Me.blibres.TabIndex = 14
        Me.blibres.Text = "VER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LIBRES"
        Me.blibres.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.blibres.UseVisualStyleBackColor = False
        '
        'f_mesasadmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 696)
        Me.Controls.Add(Me.blibres)
        Me.Controls.Add(Me.bocupadas)
        Me.Controls.Add(Me.bagregar)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.tdescripcion)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "f_mesasadmin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_mesasadmin"
        Me.TopMost = True
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdgruposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents tdescripcion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bagregar As System.Windows.Forms.Button
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents OrdgruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ord_gruposTableAdapter As DTE_Pro.dteproDataSetTableAdapters.ord_gruposTableAdapter
    Friend WithEvents COD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CANT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GRUPO As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents mesa As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ELIMINAR As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tpropina As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bguardarpropina As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents bocupadas As System.Windows.Forms.Button
    Friend WithEvents blibres As System.Windows.Forms.Button
End Class
