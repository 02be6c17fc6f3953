<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_ordenes_atributos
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
        Me.tatributo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdescripcion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.baplicar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'tatributo
        '
        Me.tatributo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tatributo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tatributo.Border.Class = "TextBoxBorder"
        Me.tatributo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tatributo.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tatributo.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.tatributo.Location = New System.Drawing.Point(0, 98)
        Me.tatributo.Multiline = True
        Me.tatributo.Name = "tatributo"
        Me.tatributo.Size = New System.Drawing.Size(876, 374)
        Me.tatributo.TabIndex = 0
        '
        'tdescripcion
        '
        Me.tdescripcion.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.tdescripcion.Border.Class = "RibbonFileMenuContainer"
        Me.tdescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdescripcion.Dock = System.Windows.Forms.DockStyle.Top
        Me.tdescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdescripcion.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.tdescripcion.Location = New System.Drawing.Point(0, 0)
        Me.tdescripcion.Multiline = True
        Me.tdescripcion.Name = "tdescripcion"
        Me.tdescripcion.ReadOnly = True
        Me.tdescripcion.Size = New System.Drawing.Size(876, 81)
        Me.tdescripcion.TabIndex = 0
        '
        'baplicar
        '
        Me.baplicar.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.baplicar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.baplicar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.baplicar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baplicar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.baplicar.Location = New System.Drawing.Point(0, 368)
        Me.baplicar.Name = "baplicar"
        Me.baplicar.Size = New System.Drawing.Size(876, 104)
        Me.baplicar.TabIndex = 13
        Me.baplicar.Text = "APLICAR"
        Me.baplicar.UseVisualStyleBackColor = False
        '
        'f_ordenes_atributos
        '
        Me.AcceptButton = Me.baplicar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(876, 472)
        Me.Controls.Add(Me.baplicar)
        Me.Controls.Add(Me.tdescripcion)
        Me.Controls.Add(Me.tatributo)
        Me.Name = "f_ordenes_atributos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_ordenes_atributos"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tatributo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdescripcion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents baplicar As System.Windows.Forms.Button
End Class
