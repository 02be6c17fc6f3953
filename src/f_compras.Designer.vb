<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_compras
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.CODIGO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDESCRIPCION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPRECIO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.v_gravadas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIPOVENTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CELIMINAR = New System.Windows.Forms.DataGridViewImageColumn()
        Me.tcodigodebarras = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        Me.ddatos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.ddatos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ddatos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ddatos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.ddatos.ColumnHeadersHeight = 35
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CODIGO, Me.cantidad, Me.CDESCRIPCION, Me.CPRECIO, Me.v_gravadas, Me.TIPOVENTA, Me.CELIMINAR})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle12
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(12, 200)
        Me.ddatos.Name = "ddatos"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ddatos.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.RowTemplate.Height = 23
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(1070, 326)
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
        'CPRECIO
        '
        DataGridViewCellStyle14.Format = "n4"
        Me.CPRECIO.DefaultCellStyle = DataGridViewCellStyle14
        Me.CPRECIO.HeaderText = "PRECIO UNI."
        Me.CPRECIO.Name = "CPRECIO"
        Me.CPRECIO.Width = 75
        '
        'v_gravadas
        '
        DataGridViewCellStyle15.Format = "N4"
        Me.v_gravadas.DefaultCellStyle = DataGridViewCellStyle15
        Me.v_gravadas.HeaderText = "MONTO"
        Me.v_gravadas.Name = "v_gravadas"
        '
        'TIPOVENTA
        '
        Me.TIPOVENTA.HeaderText = "TIPO DE VENTA"
        Me.TIPOVENTA.Name = "TIPOVENTA"
        '
        'CELIMINAR
        '
        Me.CELIMINAR.HeaderText = "ELIMINAR"
        Me.CELIMINAR.Image = My.Resources.Resources.seleccionar_mano_23
        Me.CELIMINAR.Name = "CELIMINAR"
        Me.CELIMINAR.Width = 50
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
        Me.tcodigodebarras.Border.PaddingRight = 25
        Me.tcodigodebarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcodigodebarras.ForeColor = System.Drawing.Color.Black
        Me.tcodigodebarras.Location = New System.Drawing.Point(12, 168)
        Me.tcodigodebarras.Name = "tcodigodebarras"
        Me.tcodigodebarras.Size = New System.Drawing.Size(148, 26)
        Me.tcodigodebarras.TabIndex = 12
        Me.tcodigodebarras.WatermarkText = "Codigo"
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = My.Resources.Resources.buscar_23
        Me.Button1.Location = New System.Drawing.Point(135, 169)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(23, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.UseVisualStyleBackColor = True
        '
        'f_compras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1094, 615)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tcodigodebarras)
        Me.Controls.Add(Me.ddatos)
        Me.Name = "f_compras"
        Me.Text = "f_compras"
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents CODIGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CDESCRIPCION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CPRECIO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents v_gravadas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIPOVENTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CELIMINAR As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents tcodigodebarras As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
