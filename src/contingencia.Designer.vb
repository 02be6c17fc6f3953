<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class contingencia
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
        Me.ttipocontingencia = New System.Windows.Forms.ComboBox()
        Me.tmotivocontingencia = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tfiniciofecha = New System.Windows.Forms.DateTimePicker()
        Me.tfiniciohora = New System.Windows.Forms.DateTimePicker()
        Me.tffinfecha = New System.Windows.Forms.DateTimePicker()
        Me.tffinhora = New System.Windows.Forms.DateTimePicker()
        Me.ddetalle = New System.Windows.Forms.DataGridView()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.noItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codigoGeneracion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipoDoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bcargardtespendientes = New System.Windows.Forms.Button()
        Me.bgenerarjson = New System.Windows.Forms.Button()
        Me.benviarcontingencia = New System.Windows.Forms.Button()
        Me.testado = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.bsellar = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.ddetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ttipocontingencia
        '
        Me.ttipocontingencia.FormattingEnabled = True
        Me.ttipocontingencia.Location = New System.Drawing.Point(114, 32)
        Me.ttipocontingencia.Name = "ttipocontingencia"
        Me.ttipocontingencia.Size = New System.Drawing.Size(360, 21)
        Me.ttipocontingencia.TabIndex = 0
        '
        'tmotivocontingencia
        '
        Me.tmotivocontingencia.Border.Class = "TextBoxBorder"
        Me.tmotivocontingencia.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tmotivocontingencia.Location = New System.Drawing.Point(114, 59)
        Me.tmotivocontingencia.Name = "tmotivocontingencia"
        Me.tmotivocontingencia.Size = New System.Drawing.Size(360, 20)
        Me.tmotivocontingencia.TabIndex = 1
        '
        'tfiniciofecha
        '
        Me.tfiniciofecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tfiniciofecha.Location = New System.Drawing.Point(114, 85)
        Me.tfiniciofecha.Name = "tfiniciofecha"
        Me.tfiniciofecha.Size = New System.Drawing.Size(127, 20)
        Me.tfiniciofecha.TabIndex = 2
        '
        'tfiniciohora
        '
        Me.tfiniciohora.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.tfiniciohora.Location = New System.Drawing.Point(114, 111)
        Me.tfiniciohora.Name = "tfiniciohora"
        Me.tfiniciohora.Size = New System.Drawing.Size(127, 20)
        Me.tfiniciohora.TabIndex = 2
        '
        'tffinfecha
        '
        Me.tffinfecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tffinfecha.Location = New System.Drawing.Point(347, 85)
        Me.tffinfecha.Name = "tffinfecha"
        Me.tffinfecha.Size = New System.Drawing.Size(127, 20)
        Me.tffinfecha.TabIndex = 2
        '
        'tffinhora
        '
        Me.tffinhora.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.tffinhora.Location = New System.Drawing.Point(347, 111)
        Me.tffinhora.Name = "tffinhora"
        Me.tffinhora.Size = New System.Drawing.Size(127, 20)
        Me.tffinhora.TabIndex = 2
        '
        'ddetalle
        '
        Me.ddetalle.AllowUserToAddRows = False
        Me.ddetalle.AllowUserToDeleteRows = False
        Me.ddetalle.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ddetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ddetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.noItem, Me.codigoGeneracion, Me.tipoDoc})
        Me.ddetalle.Location = New System.Drawing.Point(12, 146)
        Me.ddetalle.Name = "ddetalle"
        Me.ddetalle.ReadOnly = True
        Me.ddetalle.Size = New System.Drawing.Size(963, 274)
        Me.ddetalle.TabIndex = 3
        '
        'id
        '
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        '
        'noItem
        '
        Me.noItem.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.noItem.HeaderText = "noItem"
        Me.noItem.Name = "noItem"
        Me.noItem.ReadOnly = True
        '
        'codigoGeneracion
        '
        Me.codigoGeneracion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.codigoGeneracion.HeaderText = "codigoGeneracion"
        Me.codigoGeneracion.Name = "codigoGeneracion"
        Me.codigoGeneracion.ReadOnly = True
        '
        'tipoDoc
        '
        Me.tipoDoc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.tipoDoc.HeaderText = "tipoDoc"
        Me.tipoDoc.Name = "tipoDoc"
        Me.tipoDoc.ReadOnly = True
        '
        'bcargardtespendientes
        '
        Me.bcargardtespendientes.BackColor = System.Drawing.SystemColors.Control
        Me.bcargardtespendientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bcargardtespendientes.Font = New System.Drawing.Font("Microsoft PhagsPa", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcargardtespendientes.ForeColor = System.Drawing.Color.Black
        Me.bcargardtespendientes.Image = My.Resources.Resources.productos50
        Me.bcargardtespendientes.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bcargardtespendientes.Location = New System.Drawing.Point(480, 32)
        Me.bcargardtespendientes.Name = "bcargardtespendientes"
        Me.bcargardtespendientes.Size = New System.Drawing.Size(110, 98)
        Me.bcargardtespendientes.TabIndex = 4
        Me.bcargardtespendientes.Text = "CARGAR DTE PENDIENTES"
        Me.bcargardtespendientes.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bcargardtespendientes.UseVisualStyleBackColor = False
        '
        'bgenerarjson
        '
        Me.bgenerarjson.BackColor = System.Drawing.Color.Goldenrod
        Me.bgenerarjson.Enabled = False
        Me.bgenerarjson.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bgenerarjson.Font = New System.Drawing.Font("Microsoft PhagsPa", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bgenerarjson.ForeColor = System.Drawing.Color.White
        Me.bgenerarjson.Location = New System.Drawing.Point(7, 19)
        Me.bgenerarjson.Name = "bgenerarjson"
        Me.bgenerarjson.Size = New System.Drawing.Size(110, 98)
        Me.bgenerarjson.TabIndex = 4
        Me.bgenerarjson.Text = "1. GENERAR JSON"
        Me.bgenerarjson.UseVisualStyleBackColor = False
        '
        'benviarcontingencia
        '
        Me.benviarcontingencia.BackColor = System.Drawing.SystemColors.Highlight
        Me.benviarcontingencia.Enabled = False
        Me.benviarcontingencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.benviarcontingencia.Font = New System.Drawing.Font("Microsoft PhagsPa", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.benviarcontingencia.ForeColor = System.Drawing.Color.White
        Me.benviarcontingencia.Location = New System.Drawing.Point(123, 19)
        Me.benviarcontingencia.Name = "benviarcontingencia"
        Me.benviarcontingencia.Size = New System.Drawing.Size(110, 98)
        Me.benviarcontingencia.TabIndex = 4
        Me.benviarcontingencia.Text = "2. ENVIAR CONTINGENRIA"
        Me.benviarcontingencia.UseVisualStyleBackColor = False
        '
        'testado
        '
        Me.testado.BackColor = System.Drawing.Color.Black
        Me.testado.BackgroundStyle.Class = ""
        Me.testado.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.testado.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.testado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testado.ForeColor = System.Drawing.Color.GreenYellow
        Me.testado.Location = New System.Drawing.Point(0, 426)
        Me.testado.Name = "testado"
        Me.testado.Size = New System.Drawing.Size(982, 67)
        Me.testado.TabIndex = 5
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.BackgroundStyle.PaddingLeft = 30
        Me.LabelX1.Location = New System.Drawing.Point(12, 85)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(96, 20)
        Me.LabelX1.TabIndex = 6
        Me.LabelX1.Text = "Fecha Inicio"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(12, 111)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(96, 20)
        Me.LabelX2.TabIndex = 6
        Me.LabelX2.Text = "horas inicio"
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(245, 85)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(96, 20)
        Me.LabelX3.TabIndex = 6
        Me.LabelX3.Text = "Fecha Fin"
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(245, 111)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(96, 20)
        Me.LabelX4.TabIndex = 6
        Me.LabelX4.Text = "Hora finalizo"
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(12, 59)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(96, 20)
        Me.LabelX5.TabIndex = 6
        Me.LabelX5.Text = "Describa motivo "
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(12, 33)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(96, 20)
        Me.LabelX6.TabIndex = 6
        Me.LabelX6.Text = "Tipo contingencia"
        '
        'bsellar
        '
        Me.bsellar.BackColor = System.Drawing.Color.LightCoral
        Me.bsellar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bsellar.Font = New System.Drawing.Font("Microsoft PhagsPa", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsellar.ForeColor = System.Drawing.Color.White
        Me.bsellar.Location = New System.Drawing.Point(6, 19)
        Me.bsellar.Name = "bsellar"
        Me.bsellar.Size = New System.Drawing.Size(113, 98)
        Me.bsellar.TabIndex = 4
        Me.bsellar.Text = "SELLAR SIN CONTINGENCIAS"
        Me.bsellar.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bsellar)
        Me.GroupBox1.Location = New System.Drawing.Point(591, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(133, 127)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Opcion 1, Sellar"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.bgenerarjson)
        Me.GroupBox2.Controls.Add(Me.benviarcontingencia)
        Me.GroupBox2.Location = New System.Drawing.Point(730, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(239, 127)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opcion 2, Eventos de Contingencias"
        '
        'contingencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(982, 493)
        Me.Controls.Add(Me.bcargardtespendientes)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.testado)
        Me.Controls.Add(Me.ddetalle)
        Me.Controls.Add(Me.tffinhora)
        Me.Controls.Add(Me.tffinfecha)
        Me.Controls.Add(Me.tfiniciohora)
        Me.Controls.Add(Me.tfiniciofecha)
        Me.Controls.Add(Me.tmotivocontingencia)
        Me.Controls.Add(Me.ttipocontingencia)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "contingencia"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "contingencias"
        Me.TopMost = True
        CType(Me.ddetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ttipocontingencia As System.Windows.Forms.ComboBox
    Friend WithEvents tmotivocontingencia As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tfiniciofecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents tfiniciohora As System.Windows.Forms.DateTimePicker
    Friend WithEvents tffinfecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents tffinhora As System.Windows.Forms.DateTimePicker
    Friend WithEvents ddetalle As System.Windows.Forms.DataGridView
    Friend WithEvents bcargardtespendientes As System.Windows.Forms.Button
    Friend WithEvents bgenerarjson As System.Windows.Forms.Button
    Friend WithEvents benviarcontingencia As System.Windows.Forms.Button
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents noItem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigoGeneracion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipoDoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents testado As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bsellar As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
