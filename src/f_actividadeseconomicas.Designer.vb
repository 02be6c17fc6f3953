<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_actividadeseconomicas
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.bbuscaractividad = New System.Windows.Forms.Button()
        Me.tdescripcion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.Cat019BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cat_019TableAdapter = New DTE_Pro.dteproDataSetTableAdapters.cat_019TableAdapter()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValoresDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valor2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cat019BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bbuscaractividad)
        Me.GroupBox1.Controls.Add(Me.tdescripcion)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(699, 64)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Descripcion de Linea."
        '
        'bbuscaractividad
        '
        Me.bbuscaractividad.FlatAppearance.BorderSize = 0
        Me.bbuscaractividad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscaractividad.Image = My.Resources.Resources.buscar_23
        Me.bbuscaractividad.Location = New System.Drawing.Point(658, 29)
        Me.bbuscaractividad.Name = "bbuscaractividad"
        Me.bbuscaractividad.Size = New System.Drawing.Size(34, 23)
        Me.bbuscaractividad.TabIndex = 17
        Me.bbuscaractividad.UseVisualStyleBackColor = True
        '
        'tdescripcion
        '
        Me.tdescripcion.BackColor = System.Drawing.Color.White
        Me.tdescripcion.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdescripcion.Border.Class = "RibbonGalleryContainer"
        Me.tdescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdescripcion.Border.PaddingRight = 35
        Me.tdescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdescripcion.ForeColor = System.Drawing.Color.Black
        Me.tdescripcion.Location = New System.Drawing.Point(6, 28)
        Me.tdescripcion.Name = "tdescripcion"
        Me.tdescripcion.Size = New System.Drawing.Size(687, 26)
        Me.tdescripcion.TabIndex = 1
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
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.CodigoDataGridViewTextBoxColumn, Me.ValoresDataGridViewTextBoxColumn, Me.Valor2DataGridViewTextBoxColumn, Me.Column1})
        Me.ddatos.DataSource = Me.Cat019BindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle3
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(12, 82)
        Me.ddatos.Name = "ddatos"
        Me.ddatos.ReadOnly = True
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
        Me.ddatos.Size = New System.Drawing.Size(699, 391)
        Me.ddatos.TabIndex = 12
        '
        'DteproDataSet
        '
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Cat019BindingSource
        '
        Me.Cat019BindingSource.DataMember = "cat-019"
        Me.Cat019BindingSource.DataSource = Me.DteproDataSet
        '
        'Cat_019TableAdapter
        '
        Me.Cat_019TableAdapter.ClearBeforeFill = True
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "CODIGO"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        Me.CodigoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ValoresDataGridViewTextBoxColumn
        '
        Me.ValoresDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ValoresDataGridViewTextBoxColumn.DataPropertyName = "valores"
        Me.ValoresDataGridViewTextBoxColumn.HeaderText = "DESCRIPCION"
        Me.ValoresDataGridViewTextBoxColumn.Name = "ValoresDataGridViewTextBoxColumn"
        Me.ValoresDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Valor2DataGridViewTextBoxColumn
        '
        Me.Valor2DataGridViewTextBoxColumn.DataPropertyName = "valor2"
        Me.Valor2DataGridViewTextBoxColumn.HeaderText = "valor2"
        Me.Valor2DataGridViewTextBoxColumn.Name = "Valor2DataGridViewTextBoxColumn"
        Me.Valor2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Valor2DataGridViewTextBoxColumn.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "VER"
        Me.Column1.Image = My.Resources.Resources.ver_25
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Width = 35
        '
        'f_actividadeseconomicas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 485)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "f_actividadeseconomicas"
        Me.Text = "f_actividadeseconomicas"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cat019BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents bbuscaractividad As System.Windows.Forms.Button
    Friend WithEvents tdescripcion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents Cat019BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cat_019TableAdapter As DTE_Pro.dteproDataSetTableAdapters.cat_019TableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValoresDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Valor2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
End Class
