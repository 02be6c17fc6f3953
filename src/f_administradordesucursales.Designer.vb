<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_administradordesucursales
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
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOMBRE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ASIGNACION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COD_ESTABLECIMIENTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COD_PUNTODEVENTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ALIASSUCURSAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIRECCION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TELEFONO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bagregar = New System.Windows.Forms.Button()
        Me.bguardar = New System.Windows.Forms.Button()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.NOMBRE, Me.ASIGNACION, Me.COD_ESTABLECIMIENTO, Me.COD_PUNTODEVENTA, Me.ALIASSUCURSAL, Me.DIRECCION, Me.TELEFONO})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle3
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(12, 61)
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
        Me.ddatos.RowTemplate.Height = 25
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(902, 361)
        Me.ddatos.TabIndex = 5
        '
        'id
        '
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.Visible = False
        '
        'NOMBRE
        '
        Me.NOMBRE.HeaderText = "NOMBRE"
        Me.NOMBRE.Name = "NOMBRE"
        '
        'ASIGNACION
        '
        Me.ASIGNACION.HeaderText = "ASIGNACION"
        Me.ASIGNACION.Name = "ASIGNACION"
        '
        'COD_ESTABLECIMIENTO
        '
        Me.COD_ESTABLECIMIENTO.HeaderText = "COD_ESTABLECIMIENTO"
        Me.COD_ESTABLECIMIENTO.Name = "COD_ESTABLECIMIENTO"
        '
        'COD_PUNTODEVENTA
        '
        Me.COD_PUNTODEVENTA.HeaderText = "COD_PUNTODEVENTA"
        Me.COD_PUNTODEVENTA.Name = "COD_PUNTODEVENTA"
        '
        'ALIASSUCURSAL
        '
        Me.ALIASSUCURSAL.HeaderText = "ALIASSUCURSAL"
        Me.ALIASSUCURSAL.Name = "ALIASSUCURSAL"
        '
        'DIRECCION
        '
        Me.DIRECCION.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DIRECCION.HeaderText = "DIRECCION"
        Me.DIRECCION.Name = "DIRECCION"
        '
        'TELEFONO
        '
        Me.TELEFONO.HeaderText = "TELEFONO"
        Me.TELEFONO.Name = "TELEFONO"
        '
        'bagregar
        '
        Me.bagregar.Location = New System.Drawing.Point(12, 32)
        Me.bagregar.Name = "bagregar"
        Me.bagregar.Size = New System.Drawing.Size(75, 23)
        Me.bagregar.TabIndex = 6
        Me.bagregar.Text = "Agregar"
        Me.bagregar.UseVisualStyleBackColor = True
        '
        'bguardar
        '
        Me.bguardar.Location = New System.Drawing.Point(93, 32)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(75, 23)
        Me.bguardar.TabIndex = 6
        Me.bguardar.Text = "Guardar"
        Me.bguardar.UseVisualStyleBackColor = True
        '
        'f_administradordesucursales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(926, 434)
        Me.Controls.Add(Me.bguardar)
        Me.Controls.Add(Me.bagregar)
        Me.Controls.Add(Me.ddatos)
        Me.Name = "f_administradordesucursales"
        Me.Text = "f_administradordesucursales"
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMBRE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ASIGNACION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COD_ESTABLECIMIENTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COD_PUNTODEVENTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ALIASSUCURSAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIRECCION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TELEFONO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bagregar As System.Windows.Forms.Button
    Friend WithEvents bguardar As System.Windows.Forms.Button
End Class
