<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_seleccionar_conexion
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
        Me.lstConexiones = New System.Windows.Forms.ListBox()
        Me.txtBuscar = New System.Windows.Forms.TextBox()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.bcancelar = New System.Windows.Forms.Button()
        Me.bAceptar = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstConexiones
        '
        Me.lstConexiones.Font = New System.Drawing.Font("Microsoft Tai Le", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConexiones.FormattingEnabled = True
        Me.lstConexiones.ItemHeight = 16
        Me.lstConexiones.Location = New System.Drawing.Point(12, 100)
        Me.lstConexiones.Name = "lstConexiones"
        Me.lstConexiones.ScrollAlwaysVisible = True
        Me.lstConexiones.Size = New System.Drawing.Size(290, 388)
        Me.lstConexiones.TabIndex = 0
        '
        'txtBuscar
        '
        Me.txtBuscar.Font = New System.Drawing.Font("Microsoft Tai Le", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuscar.Location = New System.Drawing.Point(12, 56)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(405, 38)
        Me.txtBuscar.TabIndex = 2
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Tai Le", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(12, 4)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(405, 46)
        Me.LabelX1.TabIndex = 3
        Me.LabelX1.Text = "Conexiones disponibles"
        '
        'bcancelar
        '
        Me.bcancelar.FlatAppearance.BorderSize = 0
        Me.bcancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bcancelar.Font = New System.Drawing.Font("Microsoft Tai Le", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcancelar.Image = Global.DTE_Pro.My.Resources.Resources.atención_25
        Me.bcancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bcancelar.Location = New System.Drawing.Point(323, 434)
        Me.bcancelar.Name = "bcancelar"
        Me.bcancelar.Size = New System.Drawing.Size(94, 54)
        Me.bcancelar.TabIndex = 1
        Me.bcancelar.Text = "Cancelar"
        Me.bcancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bcancelar.UseVisualStyleBackColor = True
        '
        'bAceptar
        '
        Me.bAceptar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bAceptar.FlatAppearance.BorderSize = 0
        Me.bAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bAceptar.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bAceptar.Image = Global.DTE_Pro.My.Resources.Resources.activasx50
        Me.bAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bAceptar.Location = New System.Drawing.Point(323, 100)
        Me.bAceptar.Name = "bAceptar"
        Me.bAceptar.Size = New System.Drawing.Size(94, 83)
        Me.bAceptar.TabIndex = 1
        Me.bAceptar.Text = "Conectar"
        Me.bAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bAceptar.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.DTE_Pro.My.Resources.Resources.cohetex
        Me.PictureBox1.Location = New System.Drawing.Point(323, 189)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(94, 239)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = Global.DTE_Pro.My.Resources.Resources.addcomprar_25
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(323, 189)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 57)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Crear"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'f_seleccionar_conexion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(429, 498)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtBuscar)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.bcancelar)
        Me.Controls.Add(Me.bAceptar)
        Me.Controls.Add(Me.lstConexiones)
        Me.Name = "f_seleccionar_conexion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "© Contoso Labs | 2026  WhatsApp: 5550-0100"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstConexiones As System.Windows.Forms.ListBox
    Friend WithEvents bAceptar As System.Windows.Forms.Button
    Friend WithEvents txtBuscar As System.Windows.Forms.TextBox
    Friend WithEvents bcancelar As System.Windows.Forms.Button
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
