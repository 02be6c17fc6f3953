<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_login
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tusuario = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.tcontrasena = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.bingresar = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkMagenta
        Me.Panel1.Controls.Add(Me.LabelX3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(344, 48)
        Me.Panel1.TabIndex = 0
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.White
        Me.LabelX3.Location = New System.Drawing.Point(12, 8)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(320, 32)
        Me.LabelX3.TabIndex = 0
        Me.LabelX3.Text = "INICIO DE SESIÓN"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(24, 66)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(100, 23)
        Me.LabelX1.TabIndex = 5
        Me.LabelX1.Text = "USUARIO"
        '
        'tusuario
        '
        Me.tusuario.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tusuario.Border.Class = "TextBoxBorder"
        Me.tusuario.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tusuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.tusuario.Location = New System.Drawing.Point(130, 64)
        Me.tusuario.Name = "tusuario"
        Me.tusuario.Size = New System.Drawing.Size(190, 26)
        Me.tusuario.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(24, 102)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(100, 23)
        Me.LabelX2.TabIndex = 6
        Me.LabelX2.Text = "CONTRASEÑA"
        '
        'tcontrasena
        '
        Me.tcontrasena.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcontrasena.Border.Class = "TextBoxBorder"
        Me.tcontrasena.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcontrasena.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.tcontrasena.Location = New System.Drawing.Point(130, 100)
        Me.tcontrasena.Name = "tcontrasena"
        Me.tcontrasena.Size = New System.Drawing.Size(190, 26)
        Me.tcontrasena.TabIndex = 2
        Me.tcontrasena.UseSystemPasswordChar = True
        '
        'bingresar
        '
        Me.bingresar.Location = New System.Drawing.Point(130, 140)
        Me.bingresar.Name = "bingresar"
        Me.bingresar.Size = New System.Drawing.Size(190, 32)
        Me.bingresar.TabIndex = 3
        Me.bingresar.Text = "INGRESAR"
        Me.bingresar.UseVisualStyleBackColor = True
        '
        'f_login
        '
        Me.AcceptButton = Me.bingresar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 190)
        Me.Controls.Add(Me.bingresar)
        Me.Controls.Add(Me.tcontrasena)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.tusuario)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f_login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DTE Pro"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tusuario As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcontrasena As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bingresar As System.Windows.Forms.Button
End Class
