<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_ordenes_desbloquear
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
        Me.tcontrasena = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.SuspendLayout()
        '
        'tcontrasena
        '
        Me.tcontrasena.BackColor = System.Drawing.Color.Black
        '
        '
        '
        Me.tcontrasena.Border.BackColor = System.Drawing.SystemColors.WindowText
        Me.tcontrasena.Border.Class = "TextBoxBorder"
        Me.tcontrasena.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcontrasena.Border.PaddingTop = 60
        Me.tcontrasena.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcontrasena.ForeColor = System.Drawing.Color.Lime
        Me.tcontrasena.Location = New System.Drawing.Point(12, 12)
        Me.tcontrasena.Name = "tcontrasena"
        Me.tcontrasena.Size = New System.Drawing.Size(477, 107)
        Me.tcontrasena.TabIndex = 5
        Me.tcontrasena.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tcontrasena.UseSystemPasswordChar = True
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.White
        Me.LabelX1.Location = New System.Drawing.Point(145, 24)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(202, 41)
        Me.LabelX1.TabIndex = 6
        Me.LabelX1.Text = "DIGITA LA CONTRASEÑA"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'f_ordenes_desbloquear
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(505, 136)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.tcontrasena)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f_ordenes_desbloquear"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_ordenes_desbloquear"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tcontrasena As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
End Class
