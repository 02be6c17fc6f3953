<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class actividades
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.Cat019BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cat_019TableAdapter = New DTE_Pro.dteproDataSetTableAdapters.cat_019TableAdapter()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.tbuscaractividad = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bbuscaractividad = New System.Windows.Forms.Button()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValoresDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valor2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cat019BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ddatos.Location = New System.Drawing.Point(12, 87)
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
        Me.ddatos.Size = New System.Drawing.Size(941, 455)
        Me.ddatos.TabIndex = 11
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
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(18, 58)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(127, 20)
        Me.LabelX2.TabIndex = 13
        Me.LabelX2.Text = "NOMBRE / CLIENTE"
        '
        'tbuscaractividad
        '
        Me.tbuscaractividad.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tbuscaractividad.Border.Class = "TextBoxBorder"
        Me.tbuscaractividad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbuscaractividad.Border.PaddingLeft = 135
        Me.tbuscaractividad.Border.PaddingRight = 50
        Me.tbuscaractividad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbuscaractividad.Location = New System.Drawing.Point(12, 55)
        Me.tbuscaractividad.Name = "tbuscaractividad"
        Me.tbuscaractividad.Size = New System.Drawing.Size(941, 26)
        Me.tbuscaractividad.TabIndex = 12
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "Column1"
        Me.DataGridViewImageColumn1.Image = Global.DTE_Pro.My.Resources.Resources.seleccionar_mano_23
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 35
        '
        'bbuscaractividad
        '
        Me.bbuscaractividad.FlatAppearance.BorderSize = 0
        Me.bbuscaractividad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscaractividad.Image = Global.DTE_Pro.My.Resources.Resources.buscar_23
        Me.bbuscaractividad.Location = New System.Drawing.Point(906, 57)
        Me.bbuscaractividad.Name = "bbuscaractividad"
        Me.bbuscaractividad.Size = New System.Drawing.Size(45, 23)
        Me.bbuscaractividad.TabIndex = 17
        Me.bbuscaractividad.UseVisualStyleBackColor = True
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'CodigoDataGridViewTextBoxColumn
        '
        Me.CodigoDataGridViewTextBoxColumn.DataPropertyName = "codigo"
        Me.CodigoDataGridViewTextBoxColumn.HeaderText = "CODIGO"
        Me.CodigoDataGridViewTextBoxColumn.Name = "CodigoDataGridViewTextBoxColumn"
        '
        'ValoresDataGridViewTextBoxColumn
        '
        Me.ValoresDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ValoresDataGridViewTextBoxColumn.DataPropertyName = "valores"
        Me.ValoresDataGridViewTextBoxColumn.HeaderText = "ACTIVIDAD"
        Me.ValoresDataGridViewTextBoxColumn.Name = "ValoresDataGridViewTextBoxColumn"
        '
        'Valor2DataGridViewTextBoxColumn
        '
        Me.Valor2DataGridViewTextBoxColumn.DataPropertyName = "valor2"
        Me.Valor2DataGridViewTextBoxColumn.HeaderText = "valor2"
        Me.Valor2DataGridViewTextBoxColumn.Name = "Valor2DataGridViewTextBoxColumn"
        Me.Valor2DataGridViewTextBoxColumn.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "SELECT."
        Me.Column1.Image = Global.DTE_Pro.My.Resources.Resources.seleccionar_mano_23
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'actividades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(965, 554)
        Me.Controls.Add(Me.bbuscaractividad)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.tbuscaractividad)
        Me.Controls.Add(Me.ddatos)
        Me.Name = "actividades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "actividades"
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cat019BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents Cat019BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cat_019TableAdapter As DTE_Pro.dteproDataSetTableAdapters.cat_019TableAdapter
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tbuscaractividad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bbuscaractividad As System.Windows.Forms.Button
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValoresDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Valor2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
End Class
