<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_nuevaconexion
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtserver = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtport = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtuser = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.txtdatabase = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.lblestado = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtpassword = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.bprobarconexion = New System.Windows.Forms.Button()
        Me.bcrearbase = New System.Windows.Forms.Button()
        Me.bguardarconexion = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(611, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(146, 78)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Crear " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Conexion"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtserver
        '
        Me.txtserver.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtserver.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtserver.Border.BackColor = System.Drawing.SystemColors.Control
        Me.txtserver.Border.Class = "TextBoxBorder"
        Me.txtserver.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtserver.Border.PaddingLeft = 100
        Me.txtserver.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtserver.ForeColor = System.Drawing.Color.Black
        Me.txtserver.Location = New System.Drawing.Point(110, 156)
        Me.txtserver.Name = "txtserver"
        Me.txtserver.Size = New System.Drawing.Size(315, 26)
        Me.txtserver.TabIndex = 22
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(122, 161)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(53, 16)
        Me.LabelX1.TabIndex = 23
        Me.LabelX1.Text = "SERVER"
        '
        'txtport
        '
        Me.txtport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtport.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtport.Border.BackColor = System.Drawing.SystemColors.Control
        Me.txtport.Border.Class = "TextBoxBorder"
        Me.txtport.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtport.Border.PaddingLeft = 100
        Me.txtport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtport.ForeColor = System.Drawing.Color.Black
        Me.txtport.Location = New System.Drawing.Point(110, 188)
        Me.txtport.Name = "txtport"
        Me.txtport.Size = New System.Drawing.Size(315, 26)
        Me.txtport.TabIndex = 22
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(122, 193)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(53, 16)
        Me.LabelX2.TabIndex = 23
        Me.LabelX2.Text = "SERVER"
        '
        'txtuser
        '
        Me.txtuser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtuser.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtuser.Border.BackColor = System.Drawing.SystemColors.Control
        Me.txtuser.Border.Class = "TextBoxBorder"
        Me.txtuser.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtuser.Border.PaddingLeft = 100
        Me.txtuser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuser.ForeColor = System.Drawing.Color.Black
        Me.txtuser.Location = New System.Drawing.Point(110, 220)
        Me.txtuser.Name = "txtuser"
        Me.txtuser.Size = New System.Drawing.Size(315, 26)
        Me.txtuser.TabIndex = 22
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(122, 225)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(53, 16)
        Me.LabelX3.TabIndex = 23
        Me.LabelX3.Text = "USER"
        '
        'txtdatabase
        '
        Me.txtdatabase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtdatabase.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtdatabase.Border.BackColor = System.Drawing.SystemColors.Control
        Me.txtdatabase.Border.Class = "TextBoxBorder"
        Me.txtdatabase.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtdatabase.Border.PaddingLeft = 100
        Me.txtdatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdatabase.ForeColor = System.Drawing.Color.Black
        Me.txtdatabase.Location = New System.Drawing.Point(110, 252)
        Me.txtdatabase.Name = "txtdatabase"
        Me.txtdatabase.Size = New System.Drawing.Size(315, 26)
        Me.txtdatabase.TabIndex = 22
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(122, 257)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(78, 16)
        Me.LabelX4.TabIndex = 23
        Me.LabelX4.Text = "BASE DE DATOS"
        '
        'lblestado
        '
        Me.lblestado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblestado.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.lblestado.Border.BackColor = System.Drawing.SystemColors.Control
        Me.lblestado.Border.Class = "TextBoxBorder"
        Me.lblestado.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblestado.Border.PaddingLeft = 100
        Me.lblestado.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblestado.ForeColor = System.Drawing.Color.Black
        Me.lblestado.Location = New System.Drawing.Point(110, 284)
        Me.lblestado.Name = "lblestado"
        Me.lblestado.Size = New System.Drawing.Size(315, 26)
        Me.lblestado.TabIndex = 22
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(122, 289)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(78, 16)
        Me.LabelX5.TabIndex = 23
        Me.LabelX5.Text = "ESTADO"
        '
        'txtpassword
        '
        Me.txtpassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtpassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpassword.Location = New System.Drawing.Point(110, 316)
        Me.txtpassword.Name = "txtpassword"
        Me.txtpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpassword.Size = New System.Drawing.Size(315, 26)
        Me.txtpassword.WatermarkText = "PASSWORD"
        '
        'bprobarconexion
        '
        Me.bprobarconexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bprobarconexion.Location = New System.Drawing.Point(459, 12)
        Me.bprobarconexion.Name = "bprobarconexion"
        Me.bprobarconexion.Size = New System.Drawing.Size(146, 78)
        Me.bprobarconexion.TabIndex = 0
        Me.bprobarconexion.Text = "Probar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Conexion"
        Me.bprobarconexion.UseVisualStyleBackColor = True
        '
        'bcrearbase
        '
        Me.bcrearbase.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcrearbase.Location = New System.Drawing.Point(307, 12)
        Me.bcrearbase.Name = "bcrearbase"
        Me.bcrearbase.Size = New System.Drawing.Size(146, 78)
        Me.bcrearbase.TabIndex = 0
        Me.bcrearbase.Text = "Creasr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Base de datos"
        Me.bcrearbase.UseVisualStyleBackColor = True
        '
        'bguardarconexion
        '
        Me.bguardarconexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bguardarconexion.Location = New System.Drawing.Point(155, 12)
        Me.bguardarconexion.Name = "bguardarconexion"
        Me.bguardarconexion.Size = New System.Drawing.Size(146, 78)
        Me.bguardarconexion.TabIndex = 0
        Me.bguardarconexion.Text = "Guardar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Conexion"
        Me.bguardarconexion.UseVisualStyleBackColor = True
        '
        'f_nuevaconexion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(769, 465)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.lblestado)
        Me.Controls.Add(Me.txtpassword)
        Me.Controls.Add(Me.txtdatabase)
        Me.Controls.Add(Me.txtuser)
        Me.Controls.Add(Me.txtport)
        Me.Controls.Add(Me.txtserver)
        Me.Controls.Add(Me.bguardarconexion)
        Me.Controls.Add(Me.bcrearbase)
        Me.Controls.Add(Me.bprobarconexion)
        Me.Controls.Add(Me.Button1)
        Me.Name = "f_nuevaconexion"
        Me.Text = "f_nuevaconexion"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtserver As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtport As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtuser As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtdatabase As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblestado As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtpassword As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bprobarconexion As System.Windows.Forms.Button
    Friend WithEvents bcrearbase As System.Windows.Forms.Button
    Friend WithEvents bguardarconexion As System.Windows.Forms.Button
End Class
