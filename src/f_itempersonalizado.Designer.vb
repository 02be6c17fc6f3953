<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_itempersonalizado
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
        Me.bagregar = New System.Windows.Forms.Button()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.tmontogravado = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.tpreciounitario = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tdescripcion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.tcantidad = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ttipoventa = New System.Windows.Forms.ComboBox()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tcodigo = New DevComponents.DotNetBar.LabelX()
        Me.SuspendLayout()
        '
        'bagregar
        '
        Me.bagregar.BackColor = System.Drawing.Color.Cornsilk
        Me.bagregar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bagregar.Location = New System.Drawing.Point(442, 125)
        Me.bagregar.Name = "bagregar"
        Me.bagregar.Size = New System.Drawing.Size(158, 26)
        Me.bagregar.TabIndex = 3
        Me.bagregar.Text = "AGREGAR"
        Me.bagregar.UseVisualStyleBackColor = False
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(18, 127)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(109, 20)
        Me.LabelX3.TabIndex = 65
        Me.LabelX3.Text = "MONTO GRAVADO"
        '
        'tmontogravado
        '
        Me.tmontogravado.BackColor = System.Drawing.Color.White
        Me.tmontogravado.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tmontogravado.Border.Class = "RibbonGalleryContainer"
        Me.tmontogravado.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tmontogravado.Border.PaddingLeft = 135
        Me.tmontogravado.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tmontogravado.ForeColor = System.Drawing.Color.Black
        Me.tmontogravado.Location = New System.Drawing.Point(12, 125)
        Me.tmontogravado.Name = "tmontogravado"
        Me.tmontogravado.ReadOnly = True
        Me.tmontogravado.Size = New System.Drawing.Size(291, 26)
        Me.tmontogravado.TabIndex = 64
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(315, 95)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(109, 20)
        Me.LabelX2.TabIndex = 63
        Me.LabelX2.Text = "PRECIO UNITARIO"
        '
        'tpreciounitario
        '
        Me.tpreciounitario.BackColor = System.Drawing.Color.White
        Me.tpreciounitario.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tpreciounitario.Border.Class = "RibbonGalleryContainer"
        Me.tpreciounitario.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tpreciounitario.Border.PaddingLeft = 135
        Me.tpreciounitario.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tpreciounitario.ForeColor = System.Drawing.Color.Black
        Me.tpreciounitario.Location = New System.Drawing.Point(309, 93)
        Me.tpreciounitario.Name = "tpreciounitario"
        Me.tpreciounitario.Size = New System.Drawing.Size(291, 26)
        Me.tpreciounitario.TabIndex = 2
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(18, 63)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(90, 20)
        Me.LabelX1.TabIndex = 62
        Me.LabelX1.Text = "DESRIPCION"
        '
        'tdescripcion
        '
        Me.tdescripcion.BackColor = System.Drawing.Color.White
        Me.tdescripcion.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdescripcion.Border.Class = "RibbonGalleryContainer"
        Me.tdescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdescripcion.Border.PaddingLeft = 135
        Me.tdescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tdescripcion.ForeColor = System.Drawing.Color.Black
        Me.tdescripcion.Location = New System.Drawing.Point(12, 61)
        Me.tdescripcion.Name = "tdescripcion"
        Me.tdescripcion.Size = New System.Drawing.Size(588, 26)
        Me.tdescripcion.TabIndex = 0
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(18, 95)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(90, 20)
        Me.LabelX8.TabIndex = 61
        Me.LabelX8.Text = "CANTIDAD"
        '
        'tcantidad
        '
        Me.tcantidad.BackColor = System.Drawing.Color.White
        Me.tcantidad.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcantidad.Border.Class = "RibbonGalleryContainer"
        Me.tcantidad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcantidad.Border.PaddingLeft = 135
        Me.tcantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tcantidad.ForeColor = System.Drawing.Color.Black
        Me.tcantidad.Location = New System.Drawing.Point(12, 93)
        Me.tcantidad.Name = "tcantidad"
        Me.tcantidad.Size = New System.Drawing.Size(291, 26)
        Me.tcantidad.TabIndex = 1
        '
        'ttipoventa
        '
        Me.ttipoventa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ttipoventa.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.ttipoventa.FormattingEnabled = True
        Me.ttipoventa.Items.AddRange(New Object() {"AFECTAS", "EXENTAS", "NO SUJETAS"})
        Me.ttipoventa.Location = New System.Drawing.Point(150, 30)
        Me.ttipoventa.Name = "ttipoventa"
        Me.ttipoventa.Size = New System.Drawing.Size(152, 24)
        Me.ttipoventa.TabIndex = 66
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(18, 31)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(90, 20)
        Me.LabelX4.TabIndex = 68
        Me.LabelX4.Text = "TIPO VENTA"
        '
        'TextBoxX1
        '
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        Me.TextBoxX1.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX1.Border.Class = "RibbonGalleryContainer"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Border.PaddingLeft = 135
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(12, 29)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(291, 26)
        Me.TextBoxX1.TabIndex = 67
        '
        'tcodigo
        '
        Me.tcodigo.BackgroundStyle.Class = ""
        Me.tcodigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigo.Location = New System.Drawing.Point(373, 32)
        Me.tcodigo.Name = "tcodigo"
        Me.tcodigo.Size = New System.Drawing.Size(227, 20)
        Me.tcodigo.TabIndex = 63
        Me.tcodigo.Text = "0"
        Me.tcodigo.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'f_itempersonalizado
        '
        Me.AcceptButton = Me.bagregar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 160)
        Me.Controls.Add(Me.ttipoventa)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.bagregar)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.tmontogravado)
        Me.Controls.Add(Me.tcodigo)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.tpreciounitario)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.tdescripcion)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.tcantidad)
        Me.Name = "f_itempersonalizado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ITEM PERSONALIZADO"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bagregar As System.Windows.Forms.Button
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tmontogravado As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tpreciounitario As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tdescripcion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcantidad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ttipoventa As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcodigo As DevComponents.DotNetBar.LabelX
End Class
