<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ord_grupos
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.COD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CANT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ELIMINAR = New System.Windows.Forms.DataGridViewImageColumn()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tregistrar = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.bregistrar = New System.Windows.Forms.Button()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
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
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Purple
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ddatos.ColumnHeadersHeight = 25
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COD, Me.CANT, Me.ELIMINAR})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle2
        Me.ddatos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(0, 128)
        Me.ddatos.Name = "ddatos"
        Me.ddatos.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 60
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(618, 476)
        Me.ddatos.TabIndex = 7
        '
        'COD
        '
        Me.COD.HeaderText = "ID"
        Me.COD.Name = "COD"
        Me.COD.ReadOnly = True
        Me.COD.Visible = False
        Me.COD.Width = 50
        '
        'CANT
        '
        Me.CANT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.CANT.DefaultCellStyle = DataGridViewCellStyle4
        Me.CANT.HeaderText = "DESCRIPCION"
        Me.CANT.Name = "CANT"
        Me.CANT.ReadOnly = True
        '
        'ELIMINAR
        '
        Me.ELIMINAR.HeaderText = "ELM."
        Me.ELIMINAR.Image = Global.DTE_Pro.My.Resources.Resources.delete25
        Me.ELIMINAR.Name = "ELIMINAR"
        Me.ELIMINAR.ReadOnly = True
        Me.ELIMINAR.Width = 60
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.White
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.BackgroundStyle.PaddingLeft = 50
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Tai Le", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(0, 0)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(618, 88)
        Me.LabelX1.TabIndex = 8
        Me.LabelX1.Text = "GRUPOS/ZONAS"
        '
        'tregistrar
        '
        Me.tregistrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tregistrar.BackColor = System.Drawing.Color.Khaki
        Me.tregistrar.Border.BackColor = System.Drawing.Color.Khaki
        Me.tregistrar.Border.Class = "RibbonGalleryContainer"
        Me.tregistrar.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tregistrar.Border.MarginBottom = 11
        Me.tregistrar.Border.MarginLeft = 11
        Me.tregistrar.Border.MarginRight = 11
        Me.tregistrar.Border.MarginTop = 11
        Me.tregistrar.Border.PaddingRight = 50
        Me.tregistrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tregistrar.Location = New System.Drawing.Point(276, 23)
        Me.tregistrar.Name = "tregistrar"
        Me.tregistrar.Size = New System.Drawing.Size(330, 35)
        Me.tregistrar.TabIndex = 9
        Me.tregistrar.Tag = ""
        Me.tregistrar.WatermarkText = "Registralo aquì"
        '
        'bregistrar
        '
        Me.bregistrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bregistrar.BackColor = System.Drawing.Color.Khaki
        Me.bregistrar.FlatAppearance.BorderSize = 0
        Me.bregistrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bregistrar.Image = Global.DTE_Pro.My.Resources.Resources.enviar25
        Me.bregistrar.Location = New System.Drawing.Point(554, 25)
        Me.bregistrar.Name = "bregistrar"
        Me.bregistrar.Size = New System.Drawing.Size(52, 31)
        Me.bregistrar.TabIndex = 10
        Me.bregistrar.UseVisualStyleBackColor = False
        '
        'ord_grupos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(618, 604)
        Me.Controls.Add(Me.bregistrar)
        Me.Controls.Add(Me.tregistrar)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.ddatos)
        Me.Name = "ord_grupos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ord_grupos"
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents COD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CANT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ELIMINAR As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tregistrar As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bregistrar As System.Windows.Forms.Button
End Class
