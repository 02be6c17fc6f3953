<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_correo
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
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.tcorreo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tcontrasena = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tasunto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.tcuerpo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.tservidorsmtp = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tpuerto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.bguardar = New System.Windows.Forms.Button()
        Me.benviar = New System.Windows.Forms.Button()
        Me.tcorredestino = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.SuspendLayout()
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(19, 159)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(122, 20)
        Me.LabelX7.TabIndex = 77
        Me.LabelX7.Text = "CORREO REMITENTE"
        '
        'tcorreo
        '
        Me.tcorreo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcorreo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcorreo.Border.Class = "RibbonGalleryContainer"
        Me.tcorreo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcorreo.Border.PaddingLeft = 135
        Me.tcorreo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tcorreo.ForeColor = System.Drawing.Color.Black
        Me.tcorreo.Location = New System.Drawing.Point(12, 157)
        Me.tcorreo.Name = "tcorreo"
        Me.tcorreo.Size = New System.Drawing.Size(416, 26)
        Me.tcorreo.TabIndex = 2
        '
        'tcontrasena
        '
        Me.tcontrasena.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcontrasena.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcontrasena.Border.Class = "RibbonGalleryContainer"
        Me.tcontrasena.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcontrasena.Border.PaddingLeft = 135
        Me.tcontrasena.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tcontrasena.ForeColor = System.Drawing.Color.Black
        Me.tcontrasena.Location = New System.Drawing.Point(12, 185)
        Me.tcontrasena.Name = "tcontrasena"
        Me.tcontrasena.Size = New System.Drawing.Size(416, 26)
        Me.tcontrasena.TabIndex = 3
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(19, 187)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(122, 20)
        Me.LabelX1.TabIndex = 77
        Me.LabelX1.Text = "CONTRASEÑA"
        '
        'tasunto
        '
        Me.tasunto.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tasunto.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tasunto.Border.Class = "RibbonGalleryContainer"
        Me.tasunto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tasunto.Border.PaddingLeft = 135
        Me.tasunto.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tasunto.ForeColor = System.Drawing.Color.Black
        Me.tasunto.Location = New System.Drawing.Point(12, 225)
        Me.tasunto.Name = "tasunto"
        Me.tasunto.Size = New System.Drawing.Size(416, 26)
        Me.tasunto.TabIndex = 4
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(19, 227)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(122, 20)
        Me.LabelX2.TabIndex = 77
        Me.LabelX2.Text = "ASUNTO"
        '
        'tcuerpo
        '
        Me.tcuerpo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcuerpo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcuerpo.Border.Class = "RibbonGalleryContainer"
        Me.tcuerpo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcuerpo.Border.PaddingLeft = 135
        Me.tcuerpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tcuerpo.ForeColor = System.Drawing.Color.Black
        Me.tcuerpo.Location = New System.Drawing.Point(12, 257)
        Me.tcuerpo.Multiline = True
        Me.tcuerpo.Name = "tcuerpo"
        Me.tcuerpo.Size = New System.Drawing.Size(416, 179)
        Me.tcuerpo.TabIndex = 5
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(19, 255)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(122, 20)
        Me.LabelX3.TabIndex = 77
        Me.LabelX3.Text = "CUERPO"
        '
        'tservidorsmtp
        '
        Me.tservidorsmtp.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tservidorsmtp.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tservidorsmtp.Border.Class = "RibbonGalleryContainer"
        Me.tservidorsmtp.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tservidorsmtp.Border.PaddingLeft = 135
        Me.tservidorsmtp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tservidorsmtp.ForeColor = System.Drawing.Color.Black
        Me.tservidorsmtp.Location = New System.Drawing.Point(12, 94)
        Me.tservidorsmtp.Name = "tservidorsmtp"
        Me.tservidorsmtp.Size = New System.Drawing.Size(416, 26)
        Me.tservidorsmtp.TabIndex = 0
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(19, 96)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(122, 20)
        Me.LabelX4.TabIndex = 77
        Me.LabelX4.Text = "SERVIDOR SMTP"
        '
        'tpuerto
        '
        Me.tpuerto.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tpuerto.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tpuerto.Border.Class = "RibbonGalleryContainer"
        Me.tpuerto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tpuerto.Border.PaddingLeft = 135
        Me.tpuerto.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tpuerto.ForeColor = System.Drawing.Color.Black
        Me.tpuerto.Location = New System.Drawing.Point(12, 122)
        Me.tpuerto.Name = "tpuerto"
        Me.tpuerto.Size = New System.Drawing.Size(416, 26)
        Me.tpuerto.TabIndex = 1
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(19, 124)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(122, 20)
        Me.LabelX5.TabIndex = 77
        Me.LabelX5.Text = "PUERTO"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.White
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX6.Font = New System.Drawing.Font("Segoe UI Semibold", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(0, 0)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(446, 78)
        Me.LabelX6.TabIndex = 78
        Me.LabelX6.Text = "Configuraciòn de Correo"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'bguardar
        '
        Me.bguardar.BackColor = System.Drawing.Color.Cornsilk
        Me.bguardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bguardar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bguardar.Location = New System.Drawing.Point(14, 483)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(264, 45)
        Me.bguardar.TabIndex = 6
        Me.bguardar.Text = "Guardar"
        Me.bguardar.UseVisualStyleBackColor = False
        '
        'benviar
        '
        Me.benviar.BackColor = System.Drawing.Color.DarkMagenta
        Me.benviar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.benviar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.benviar.ForeColor = System.Drawing.Color.White
        Me.benviar.Location = New System.Drawing.Point(284, 483)
        Me.benviar.Name = "benviar"
        Me.benviar.Size = New System.Drawing.Size(144, 45)
        Me.benviar.TabIndex = 6
        Me.benviar.Text = "Enviar Prueba >"
        Me.benviar.UseVisualStyleBackColor = False
        '
        'tcorredestino
        '
        Me.tcorredestino.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcorredestino.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcorredestino.Border.Class = "RibbonGalleryContainer"
        Me.tcorredestino.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcorredestino.Border.PaddingLeft = 135
        Me.tcorredestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tcorredestino.ForeColor = System.Drawing.Color.Black
        Me.tcorredestino.Location = New System.Drawing.Point(12, 442)
        Me.tcorredestino.Name = "tcorredestino"
        Me.tcorredestino.Size = New System.Drawing.Size(416, 26)
        Me.tcorredestino.TabIndex = 5
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(19, 444)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(122, 20)
        Me.LabelX8.TabIndex = 77
        Me.LabelX8.Text = "CORREO DES. PRUEBA"
        '
        'f_correo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 540)
        Me.Controls.Add(Me.benviar)
        Me.Controls.Add(Me.bguardar)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.tcorredestino)
        Me.Controls.Add(Me.tcuerpo)
        Me.Controls.Add(Me.tasunto)
        Me.Controls.Add(Me.tcontrasena)
        Me.Controls.Add(Me.tpuerto)
        Me.Controls.Add(Me.tservidorsmtp)
        Me.Controls.Add(Me.tcorreo)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f_correo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Correo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcorreo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcontrasena As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tasunto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcuerpo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tservidorsmtp As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tpuerto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bguardar As System.Windows.Forms.Button
    Friend WithEvents benviar As System.Windows.Forms.Button
    Friend WithEvents tcorredestino As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
End Class
