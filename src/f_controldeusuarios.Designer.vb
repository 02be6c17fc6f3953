<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_controldeusuarios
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tnrc = New DevComponents.DotNetBar.LabelX()
        Me.tnit = New DevComponents.DotNetBar.LabelX()
        Me.tactividad = New DevComponents.DotNetBar.LabelX()
        Me.tnombrecomercial = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.bregistrar = New System.Windows.Forms.Button()
        Me.tsucursal = New System.Windows.Forms.ComboBox()
        Me.trol = New System.Windows.Forms.ComboBox()
        Me.tcontrasena = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tusuario = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DteproDataSet = New DTE_Pro.dteproDataSet()
        Me.UsuariosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.usuariosTableAdapter()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsuarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContrasenaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.sucursal = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.EDIT = New System.Windows.Forms.DataGridViewImageColumn()
        Me.EDLIM = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Panel1.Controls.Add(Me.tnrc)
        Me.Panel1.Controls.Add(Me.tnit)
        Me.Panel1.Controls.Add(Me.tactividad)
        Me.Panel1.Controls.Add(Me.tnombrecomercial)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(835, 111)
        Me.Panel1.TabIndex = 6
        '
        'tnrc
        '
        Me.tnrc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.tnrc.BackgroundStyle.Class = ""
        Me.tnrc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnrc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnrc.ForeColor = System.Drawing.SystemColors.Control
        Me.tnrc.Location = New System.Drawing.Point(248, 65)
        Me.tnrc.Name = "tnrc"
        Me.tnrc.Size = New System.Drawing.Size(575, 15)
        Me.tnrc.TabIndex = 6
        Me.tnrc.Text = "0"
        Me.tnrc.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tnit
        '
        Me.tnit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.tnit.BackgroundStyle.Class = ""
        Me.tnit.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnit.ForeColor = System.Drawing.SystemColors.Control
        Me.tnit.Location = New System.Drawing.Point(248, 50)
        Me.tnit.Name = "tnit"
        Me.tnit.Size = New System.Drawing.Size(575, 15)
        Me.tnit.TabIndex = 6
        Me.tnit.Text = "0"
        Me.tnit.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tactividad
        '
        Me.tactividad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.tactividad.BackgroundStyle.Class = ""
        Me.tactividad.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tactividad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tactividad.ForeColor = System.Drawing.SystemColors.Control
        Me.tactividad.Location = New System.Drawing.Point(248, 36)
        Me.tactividad.Name = "tactividad"
        Me.tactividad.Size = New System.Drawing.Size(575, 15)
        Me.tactividad.TabIndex = 6
        Me.tactividad.Text = "0"
        Me.tactividad.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tnombrecomercial
        '
        Me.tnombrecomercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.tnombrecomercial.BackgroundStyle.Class = ""
        Me.tnombrecomercial.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnombrecomercial.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnombrecomercial.ForeColor = System.Drawing.Color.White
        Me.tnombrecomercial.Location = New System.Drawing.Point(248, 7)
        Me.tnombrecomercial.Name = "tnombrecomercial"
        Me.tnombrecomercial.Size = New System.Drawing.Size(575, 32)
        Me.tnombrecomercial.TabIndex = 6
        Me.tnombrecomercial.Text = "0"
        Me.tnombrecomercial.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.DTE_Pro.My.Resources.Resources.logosinfondoprodte
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(7, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(235, 101)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bregistrar)
        Me.GroupBox1.Controls.Add(Me.tsucursal)
        Me.GroupBox1.Controls.Add(Me.trol)
        Me.GroupBox1.Controls.Add(Me.tcontrasena)
        Me.GroupBox1.Controls.Add(Me.LabelX4)
        Me.GroupBox1.Controls.Add(Me.tusuario)
        Me.GroupBox1.Controls.Add(Me.LabelX1)
        Me.GroupBox1.Controls.Add(Me.LabelX3)
        Me.GroupBox1.Controls.Add(Me.LabelX2)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 117)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(316, 401)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Registro de Usuario"
        '
        'bregistrar
        '
        Me.bregistrar.BackColor = System.Drawing.Color.MediumVioletRed
        Me.bregistrar.FlatAppearance.BorderSize = 0
        Me.bregistrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bregistrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bregistrar.ForeColor = System.Drawing.Color.White
        Me.bregistrar.Image = Global.DTE_Pro.My.Resources.Resources.usuarios50
        Me.bregistrar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bregistrar.Location = New System.Drawing.Point(5, 347)
        Me.bregistrar.Name = "bregistrar"
        Me.bregistrar.Size = New System.Drawing.Size(299, 39)
        Me.bregistrar.TabIndex = 8
        Me.bregistrar.Text = "Registrar"
        Me.bregistrar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bregistrar.UseVisualStyleBackColor = False
        '
        'tsucursal
        '
        Me.tsucursal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tsucursal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tsucursal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.tsucursal.FormattingEnabled = True
        Me.tsucursal.Items.AddRange(New Object() {"SUC1", "SUC2"})
        Me.tsucursal.Location = New System.Drawing.Point(6, 290)
        Me.tsucursal.Name = "tsucursal"
        Me.tsucursal.Size = New System.Drawing.Size(299, 32)
        Me.tsucursal.TabIndex = 3
        '
        'trol
        '
        Me.trol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.trol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.trol.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.trol.FormattingEnabled = True
        Me.trol.Items.AddRange(New Object() {"ADMINISTRADOR", "FACTURACION", "SUB-ADMIN", "VENDEDOR", "MESERO"})
        Me.trol.Location = New System.Drawing.Point(6, 210)
        Me.trol.Name = "trol"
        Me.trol.Size = New System.Drawing.Size(299, 32)
        Me.trol.TabIndex = 3
        '
        'tcontrasena
        '
        Me.tcontrasena.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.tcontrasena.Border.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tcontrasena.Border.Class = "TreeColumnsHeaderKey"
        Me.tcontrasena.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcontrasena.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcontrasena.Location = New System.Drawing.Point(6, 126)
        Me.tcontrasena.Name = "tcontrasena"
        Me.tcontrasena.Size = New System.Drawing.Size(299, 23)
        Me.tcontrasena.TabIndex = 1
        Me.tcontrasena.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tcontrasena.UseSystemPasswordChar = True
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(6, 261)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.TabIndex = 2
        Me.LabelX4.Text = "Sucursal :"
        '
        'tusuario
        '
        Me.tusuario.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.tusuario.Border.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tusuario.Border.Class = "TreeColumnsHeaderKey"
        Me.tusuario.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tusuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tusuario.Location = New System.Drawing.Point(6, 59)
        Me.tusuario.Name = "tusuario"
        Me.tusuario.Size = New System.Drawing.Size(299, 23)
        Me.tusuario.TabIndex = 0
        Me.tusuario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(6, 181)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(75, 23)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "Rol :"
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(6, 97)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 23)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "Contraseña : "
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(6, 30)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "Usuario : "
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
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.UsuarioDataGridViewTextBoxColumn, Me.ContrasenaDataGridViewTextBoxColumn, Me.RolDataGridViewTextBoxColumn, Me.sucursal, Me.EDIT, Me.EDLIM})
        Me.ddatos.DataSource = Me.UsuariosBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ddatos.DefaultCellStyle = DataGridViewCellStyle3
        Me.ddatos.EnableHeadersVisualStyles = False
        Me.ddatos.Location = New System.Drawing.Point(329, 117)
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
        Me.ddatos.Size = New System.Drawing.Size(494, 401)
        Me.ddatos.TabIndex = 11
        '
        'UsuariosBindingSource
        '
        Me.UsuariosBindingSource.DataMember = "usuarios"
        Me.UsuariosBindingSource.DataSource = Me.DteproDataSet
        '
        'DteproDataSet
        '
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsuariosTableAdapter
        '
        Me.UsuariosTableAdapter.ClearBeforeFill = True
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'UsuarioDataGridViewTextBoxColumn
        '
        Me.UsuarioDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.UsuarioDataGridViewTextBoxColumn.DataPropertyName = "usuario"
        Me.UsuarioDataGridViewTextBoxColumn.HeaderText = "USUARIO"
        Me.UsuarioDataGridViewTextBoxColumn.Name = "UsuarioDataGridViewTextBoxColumn"
        '
        'ContrasenaDataGridViewTextBoxColumn
        '
        Me.ContrasenaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ContrasenaDataGridViewTextBoxColumn.HeaderText = "CONTRASENA"
        Me.ContrasenaDataGridViewTextBoxColumn.Name = "ContrasenaDataGridViewTextBoxColumn"
        '
        'RolDataGridViewTextBoxColumn
        '
        Me.RolDataGridViewTextBoxColumn.DataPropertyName = "rol"
        Me.RolDataGridViewTextBoxColumn.HeaderText = "ROL"
        Me.RolDataGridViewTextBoxColumn.Items.AddRange(New Object() {"ADMINISTRADOR", "FACTURACION", "SUB-ADMIN", "VENDEDOR", "MESERO"})
        Me.RolDataGridViewTextBoxColumn.Name = "RolDataGridViewTextBoxColumn"
        Me.RolDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RolDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'sucursal
        '
        Me.sucursal.DataPropertyName = "sucursal"
        Me.sucursal.HeaderText = "SUC."
        Me.sucursal.Items.AddRange(New Object() {"SUC1", "SUC2"})
        Me.sucursal.Name = "sucursal"
        '
        'EDIT
        '
        Me.EDIT.HeaderText = "EDIT"
        Me.EDIT.Image = Global.DTE_Pro.My.Resources.Resources.actualizar25
        Me.EDIT.Name = "EDIT"
        Me.EDIT.Width = 35
        '
        'EDLIM
        '
        Me.EDLIM.HeaderText = "ELIM"
        Me.EDLIM.Image = Global.DTE_Pro.My.Resources.Resources.delete25
        Me.EDLIM.Name = "EDLIM"
        Me.EDLIM.Width = 35
        '
        'f_controldeusuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(835, 530)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f_controldeusuarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_controldeusuarios"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tnrc As DevComponents.DotNetBar.LabelX
    Friend WithEvents tnit As DevComponents.DotNetBar.LabelX
    Friend WithEvents tactividad As DevComponents.DotNetBar.LabelX
    Friend WithEvents tnombrecomercial As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents trol As System.Windows.Forms.ComboBox
    Friend WithEvents tcontrasena As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tusuario As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bregistrar As System.Windows.Forms.Button
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents UsuariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsuariosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.usuariosTableAdapter
    Friend WithEvents tsucursal As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsuarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContrasenaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents sucursal As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents EDIT As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents EDLIM As System.Windows.Forms.DataGridViewImageColumn
End Class
