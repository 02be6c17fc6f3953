<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_modo_operacion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.clbTablas = New System.Windows.Forms.CheckedListBox()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.tclave = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.baceptar = New System.Windows.Forms.Button()
        Me.bcancelar = New System.Windows.Forms.Button()
        Me.bmarcartodo = New System.Windows.Forms.Button()
        Me.bdesmarcartodo = New System.Windows.Forms.Button()
        Me.lestado = New DevComponents.DotNetBar.LabelX()
        Me.pproceso = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'clbTablas
        '
        Me.clbTablas.BackColor = System.Drawing.SystemColors.Control
        Me.clbTablas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.clbTablas.FormattingEnabled = True
        Me.clbTablas.Location = New System.Drawing.Point(12, 64)
        Me.clbTablas.Name = "clbTablas"
        Me.clbTablas.Size = New System.Drawing.Size(178, 375)
        Me.clbTablas.TabIndex = 0
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.Class = ""
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(19, 34)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(64, 20)
        Me.LabelX16.TabIndex = 105
        Me.LabelX16.Text = "CLAVE"
        '
        'tclave
        '
        Me.tclave.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tclave.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tclave.Border.Class = "RibbonGalleryContainer"
        Me.tclave.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tclave.Border.PaddingLeft = 80
        Me.tclave.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tclave.ForeColor = System.Drawing.Color.Black
        Me.tclave.Location = New System.Drawing.Point(12, 32)
        Me.tclave.Name = "tclave"
        Me.tclave.Size = New System.Drawing.Size(259, 26)
        Me.tclave.TabIndex = 104
        Me.tclave.UseSystemPasswordChar = True
        '
        'baceptar
        '
        Me.baceptar.Location = New System.Drawing.Point(196, 174)
        Me.baceptar.Name = "baceptar"
        Me.baceptar.Size = New System.Drawing.Size(75, 49)
        Me.baceptar.TabIndex = 106
        Me.baceptar.Text = "Aceptar"
        Me.baceptar.UseVisualStyleBackColor = True
        '
        'bcancelar
        '
        Me.bcancelar.Location = New System.Drawing.Point(196, 229)
        Me.bcancelar.Name = "bcancelar"
        Me.bcancelar.Size = New System.Drawing.Size(75, 49)
        Me.bcancelar.TabIndex = 106
        Me.bcancelar.Text = "Cancelar"
        Me.bcancelar.UseVisualStyleBackColor = True
        '
        'bmarcartodo
        '
        Me.bmarcartodo.Location = New System.Drawing.Point(196, 119)
        Me.bmarcartodo.Name = "bmarcartodo"
        Me.bmarcartodo.Size = New System.Drawing.Size(75, 49)
        Me.bmarcartodo.TabIndex = 106
        Me.bmarcartodo.Text = "Marcar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Todo"
        Me.bmarcartodo.UseVisualStyleBackColor = True
        '
        'bdesmarcartodo
        '
        Me.bdesmarcartodo.Location = New System.Drawing.Point(196, 64)
        Me.bdesmarcartodo.Name = "bdesmarcartodo"
        Me.bdesmarcartodo.Size = New System.Drawing.Size(75, 49)
        Me.bdesmarcartodo.TabIndex = 106
        Me.bdesmarcartodo.Text = "Desarcar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Todo"
        Me.bdesmarcartodo.UseVisualStyleBackColor = True
        '
        'lestado
        '
        Me.lestado.BackgroundStyle.Class = ""
        Me.lestado.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lestado.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lestado.Location = New System.Drawing.Point(0, 495)
        Me.lestado.Name = "lestado"
        Me.lestado.Size = New System.Drawing.Size(286, 20)
        Me.lestado.TabIndex = 105
        '
        'pproceso
        '
        Me.pproceso.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pproceso.Location = New System.Drawing.Point(0, 449)
        Me.pproceso.Name = "pproceso"
        Me.pproceso.Size = New System.Drawing.Size(286, 46)
        Me.pproceso.TabIndex = 107
        '
        'f_modo_operacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(286, 515)
        Me.Controls.Add(Me.pproceso)
        Me.Controls.Add(Me.bdesmarcartodo)
        Me.Controls.Add(Me.bmarcartodo)
        Me.Controls.Add(Me.bcancelar)
        Me.Controls.Add(Me.baceptar)
        Me.Controls.Add(Me.lestado)
        Me.Controls.Add(Me.LabelX16)
        Me.Controls.Add(Me.tclave)
        Me.Controls.Add(Me.clbTablas)
        Me.MaximizeBox = False
        Me.Name = "f_modo_operacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_modo_operacion"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents clbTablas As System.Windows.Forms.CheckedListBox
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tclave As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents baceptar As System.Windows.Forms.Button
    Friend WithEvents bcancelar As System.Windows.Forms.Button
    Friend WithEvents bmarcartodo As System.Windows.Forms.Button
    Friend WithEvents bdesmarcartodo As System.Windows.Forms.Button
    Friend WithEvents lestado As DevComponents.DotNetBar.LabelX
    Friend WithEvents pproceso As System.Windows.Forms.ProgressBar
End Class
