<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_validaciondecaja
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
        Me.tcaja = New System.Windows.Forms.ComboBox()
        Me.tcontraseña = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tsucursal = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuspendLayout()
        '
        'tcaja
        '
        Me.tcaja.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tcaja.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcaja.FormattingEnabled = True
        Me.tcaja.Location = New System.Drawing.Point(12, 12)
        Me.tcaja.Name = "tcaja"
        Me.tcaja.Size = New System.Drawing.Size(373, 63)
        Me.tcaja.TabIndex = 0
        '
        'tcontraseña
        '
        Me.tcontraseña.Border.Class = "TextBoxBorder"
        Me.tcontraseña.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcontraseña.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcontraseña.Location = New System.Drawing.Point(12, 81)
        Me.tcontraseña.Name = "tcontraseña"
        Me.tcontraseña.Size = New System.Drawing.Size(373, 62)
        Me.tcontraseña.TabIndex = 1
        Me.tcontraseña.UseSystemPasswordChar = True
        Me.tcontraseña.WatermarkText = "contraseña"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkMagenta
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(391, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(266, 199)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Validar"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'tsucursal
        '
        Me.tsucursal.Border.Class = "TextBoxBorder"
        Me.tsucursal.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tsucursal.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsucursal.Location = New System.Drawing.Point(12, 149)
        Me.tsucursal.Name = "tsucursal"
        Me.tsucursal.Size = New System.Drawing.Size(181, 62)
        Me.tsucursal.TabIndex = 1
        Me.tsucursal.UseSystemPasswordChar = True
        Me.tsucursal.WatermarkText = "Suc."
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.Location = New System.Drawing.Point(199, 149)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(181, 62)
        Me.TextBoxX1.TabIndex = 1
        Me.TextBoxX1.UseSystemPasswordChar = True
        Me.TextBoxX1.WatermarkText = "Estab.."
        '
        'f_validaciondecaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 236)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.tsucursal)
        Me.Controls.Add(Me.tcontraseña)
        Me.Controls.Add(Me.tcaja)
        Me.Name = "f_validaciondecaja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_validaciondecaja"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tcaja As System.Windows.Forms.ComboBox
    Friend WithEvents tcontraseña As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tsucursal As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
End Class
