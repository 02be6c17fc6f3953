<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_dteanulacion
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ttipoanulacion = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tmotivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.resp_numerodocumento = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.resp_nombre = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.resp_tipodoc = New System.Windows.Forms.ComboBox()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.sol_numerodocumento = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.sol_nombre = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.sol_tipodocumento = New System.Windows.Forms.ComboBox()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.binvalidar = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.ttotal = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tnumerodecontrol = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.bcargarjson = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ttipoanulacion)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(656, 66)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selecciona el Motivo de Anulacion : "
        '
        'ttipoanulacion
        '
        Me.ttipoanulacion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ttipoanulacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ttipoanulacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ttipoanulacion.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.ttipoanulacion.FormattingEnabled = True
        Me.ttipoanulacion.ItemHeight = 25
        Me.ttipoanulacion.Location = New System.Drawing.Point(6, 19)
        Me.ttipoanulacion.Name = "ttipoanulacion"
        Me.ttipoanulacion.Size = New System.Drawing.Size(633, 33)
        Me.ttipoanulacion.TabIndex = 29
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tmotivo)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 84)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(656, 57)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Describa del motivo de Invalidacion de documento."
        '
        'tmotivo
        '
        Me.tmotivo.Border.Class = "TextBoxBorder"
        Me.tmotivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tmotivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmotivo.Location = New System.Drawing.Point(6, 19)
        Me.tmotivo.Name = "tmotivo"
        Me.tmotivo.Size = New System.Drawing.Size(633, 26)
        Me.tmotivo.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.resp_numerodocumento)
        Me.GroupBox3.Controls.Add(Me.resp_nombre)
        Me.GroupBox3.Controls.Add(Me.resp_tipodoc)
        Me.GroupBox3.Controls.Add(Me.LabelX6)
        Me.GroupBox3.Controls.Add(Me.LabelX5)
        Me.GroupBox3.Controls.Add(Me.LabelX3)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 147)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(656, 103)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Datos del Responsable que Anulara Este Documento."
        '
        'resp_numerodocumento
        '
        Me.resp_numerodocumento.Border.Class = "TextBoxBorder"
        Me.resp_numerodocumento.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resp_numerodocumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resp_numerodocumento.Location = New System.Drawing.Point(447, 66)
        Me.resp_numerodocumento.Name = "resp_numerodocumento"
        Me.resp_numerodocumento.Size = New System.Drawing.Size(192, 26)
        Me.resp_numerodocumento.TabIndex = 39
        '
        'resp_nombre
        '
        Me.resp_nombre.Border.Class = "TextBoxBorder"
        Me.resp_nombre.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.resp_nombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resp_nombre.Location = New System.Drawing.Point(114, 34)
        Me.resp_nombre.Name = "resp_nombre"
        Me.resp_nombre.Size = New System.Drawing.Size(525, 26)
        Me.resp_nombre.TabIndex = 38
        '
        'resp_tipodoc
        '
        Me.resp_tipodoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resp_tipodoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resp_tipodoc.FormattingEnabled = True
        Me.resp_tipodoc.Location = New System.Drawing.Point(114, 67)
        Me.resp_tipodoc.Name = "resp_tipodoc"
        Me.resp_tipodoc.Size = New System.Drawing.Size(184, 26)
        Me.resp_tipodoc.TabIndex = 36
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(280, 67)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(161, 26)
        Me.LabelX6.TabIndex = 35
        Me.LabelX6.Text = "Numero de Documento"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(6, 67)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(102, 26)
        Me.LabelX5.TabIndex = 33
        Me.LabelX5.Text = "Tipo Documento."
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(6, 35)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(82, 26)
        Me.LabelX3.TabIndex = 31
        Me.LabelX3.Text = "Nombre"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.sol_numerodocumento)
        Me.GroupBox4.Controls.Add(Me.sol_nombre)
        Me.GroupBox4.Controls.Add(Me.sol_tipodocumento)
        Me.GroupBox4.Controls.Add(Me.LabelX1)
        Me.GroupBox4.Controls.Add(Me.LabelX2)
        Me.GroupBox4.Controls.Add(Me.LabelX4)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 256)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(656, 103)
        Me.GroupBox4.TabIndex = 38
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Datos del Cliente"
        '
        'sol_numerodocumento
        '
        Me.sol_numerodocumento.Border.Class = "TextBoxBorder"
        Me.sol_numerodocumento.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sol_numerodocumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sol_numerodocumento.Location = New System.Drawing.Point(447, 66)
        Me.sol_numerodocumento.Name = "sol_numerodocumento"
        Me.sol_numerodocumento.Size = New System.Drawing.Size(192, 26)
        Me.sol_numerodocumento.TabIndex = 39
        '
        'sol_nombre
        '
        Me.sol_nombre.Border.Class = "TextBoxBorder"
        Me.sol_nombre.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sol_nombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sol_nombre.Location = New System.Drawing.Point(114, 34)
        Me.sol_nombre.Name = "sol_nombre"
        Me.sol_nombre.Size = New System.Drawing.Size(525, 26)
        Me.sol_nombre.TabIndex = 38
        '
        'sol_tipodocumento
        '
        Me.sol_tipodocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sol_tipodocumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sol_tipodocumento.FormattingEnabled = True
        Me.sol_tipodocumento.Location = New System.Drawing.Point(114, 67)
        Me.sol_tipodocumento.Name = "sol_tipodocumento"
        Me.sol_tipodocumento.Size = New System.Drawing.Size(184, 26)
        Me.sol_tipodocumento.TabIndex = 36
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(280, 67)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(161, 26)
        Me.LabelX1.TabIndex = 35
        Me.LabelX1.Text = "Numero de Documento"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(6, 67)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(102, 26)
        Me.LabelX2.TabIndex = 33
        Me.LabelX2.Text = "Tipo Documento."
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(6, 35)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(82, 26)
        Me.LabelX4.TabIndex = 31
        Me.LabelX4.Text = "Nombre"
        '
        'binvalidar
        '
        Me.binvalidar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.binvalidar.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.binvalidar.Image = My.Resources.Resources.delete25
        Me.binvalidar.Location = New System.Drawing.Point(539, 365)
        Me.binvalidar.Name = "binvalidar"
        Me.binvalidar.Size = New System.Drawing.Size(129, 86)
        Me.binvalidar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.binvalidar.TabIndex = 39
        Me.binvalidar.Text = "Emitir la anulacion de este documento."
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LabelX8)
        Me.GroupBox5.Controls.Add(Me.LabelX7)
        Me.GroupBox5.Controls.Add(Me.ttotal)
        Me.GroupBox5.Controls.Add(Me.tnumerodecontrol)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 365)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(441, 86)
        Me.GroupBox5.TabIndex = 40
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Datos del DTE"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(6, 50)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(102, 26)
        Me.LabelX8.TabIndex = 40
        Me.LabelX8.Text = "Total de Doc."
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(6, 19)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(102, 26)
        Me.LabelX7.TabIndex = 40
        Me.LabelX7.Text = "Num. de Control"
        '
        'ttotal
        '
        Me.ttotal.Border.Class = "TextBoxBorder"
        Me.ttotal.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttotal.Enabled = False
        Me.ttotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttotal.Location = New System.Drawing.Point(114, 50)
        Me.ttotal.Name = "ttotal"
        Me.ttotal.Size = New System.Drawing.Size(321, 26)
        Me.ttotal.TabIndex = 39
        '
        'tnumerodecontrol
        '
        Me.tnumerodecontrol.Border.Class = "TextBoxBorder"
        Me.tnumerodecontrol.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnumerodecontrol.Enabled = False
        Me.tnumerodecontrol.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnumerodecontrol.Location = New System.Drawing.Point(114, 19)
        Me.tnumerodecontrol.Name = "tnumerodecontrol"
        Me.tnumerodecontrol.Size = New System.Drawing.Size(321, 26)
        Me.tnumerodecontrol.TabIndex = 39
        '
        'bcargarjson
        '
        Me.bcargarjson.BackColor = System.Drawing.Color.White
        Me.bcargarjson.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bcargarjson.ForeColor = System.Drawing.Color.Black
        Me.bcargarjson.Image = My.Resources.Resources.json_25
        Me.bcargarjson.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bcargarjson.Location = New System.Drawing.Point(453, 365)
        Me.bcargarjson.Name = "bcargarjson"
        Me.bcargarjson.Size = New System.Drawing.Size(80, 86)
        Me.bcargarjson.TabIndex = 47
        Me.bcargarjson.Text = "Cargar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Json"
        Me.bcargarjson.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bcargarjson.UseVisualStyleBackColor = False
        '
        'f_dteanulacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(680, 465)
        Me.Controls.Add(Me.bcargarjson)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.binvalidar)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "f_dteanulacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_dteanulacion"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ttipoanulacion As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tmotivo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents resp_numerodocumento As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents resp_nombre As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents resp_tipodoc As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents sol_numerodocumento As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents sol_nombre As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents sol_tipodocumento As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents binvalidar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttotal As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tnumerodecontrol As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bcargarjson As System.Windows.Forms.Button
End Class
