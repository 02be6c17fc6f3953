<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pruebasdte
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
        Me.cbTipoDte = New System.Windows.Forms.ComboBox()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tNombreCliente = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tDuiNit = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tIdCliente = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tIdOperacionNC = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.bCargarClienteCF = New System.Windows.Forms.Button()
        Me.bFacturarMasivo = New System.Windows.Forms.Button()
        Me.nRepeticiones = New System.Windows.Forms.NumericUpDown()
        Me.barra = New System.Windows.Forms.ProgressBar()
        Me.lestado = New DevComponents.DotNetBar.LabelX()
        Me.dlog = New System.Windows.Forms.DataGridView()
        CType(Me.nRepeticiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dlog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(170, 165)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(248, 44)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "b90Facturas"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cbTipoDte
        '
        Me.cbTipoDte.FormattingEnabled = True
        Me.cbTipoDte.Location = New System.Drawing.Point(127, 37)
        Me.cbTipoDte.Name = "cbTipoDte"
        Me.cbTipoDte.Size = New System.Drawing.Size(121, 21)
        Me.cbTipoDte.TabIndex = 0
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(46, 37)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(75, 21)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "Tipo Dte"
        '
        'tNombreCliente
        '
        '
        '
        '
        Me.tNombreCliente.Border.Class = "TextBoxBorder"
        Me.tNombreCliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tNombreCliente.Location = New System.Drawing.Point(127, 64)
        Me.tNombreCliente.Name = "tNombreCliente"
        Me.tNombreCliente.Size = New System.Drawing.Size(394, 20)
        Me.tNombreCliente.TabIndex = 2
        Me.tNombreCliente.Tag = "tNombreCliente"
        Me.tNombreCliente.WatermarkText = "tNombreCliente"
        '
        'tDuiNit
        '
        '
        '
        '
        Me.tDuiNit.Border.Class = "TextBoxBorder"
        Me.tDuiNit.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tDuiNit.Location = New System.Drawing.Point(127, 90)
        Me.tDuiNit.Name = "tDuiNit"
        Me.tDuiNit.Size = New System.Drawing.Size(394, 20)
        Me.tDuiNit.TabIndex = 2
        Me.tDuiNit.Tag = ""
        Me.tDuiNit.WatermarkText = "tDuiNit"
        '
        'tIdCliente
        '
        '
        '
        '
        Me.tIdCliente.Border.Class = "TextBoxBorder"
        Me.tIdCliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tIdCliente.Location = New System.Drawing.Point(127, 116)
        Me.tIdCliente.Name = "tIdCliente"
        Me.tIdCliente.Size = New System.Drawing.Size(394, 20)
        Me.tIdCliente.TabIndex = 2
        Me.tIdCliente.Tag = ""
        Me.tIdCliente.WatermarkText = "tIdCliente"
        '
        'tIdOperacionNC
        '
        '
        '
        '
        Me.tIdOperacionNC.Border.Class = "TextBoxBorder"
        Me.tIdOperacionNC.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tIdOperacionNC.Location = New System.Drawing.Point(127, 142)
        Me.tIdOperacionNC.Name = "tIdOperacionNC"
        Me.tIdOperacionNC.Size = New System.Drawing.Size(394, 20)
        Me.tIdOperacionNC.TabIndex = 2
        Me.tIdOperacionNC.Tag = ""
        Me.tIdOperacionNC.WatermarkText = "tIdOperacionNC"
        '
        'bCargarClienteCF
        '
        Me.bCargarClienteCF.Location = New System.Drawing.Point(127, 168)
        Me.bCargarClienteCF.Name = "bCargarClienteCF"
        Me.bCargarClienteCF.Size = New System.Drawing.Size(121, 53)
        Me.bCargarClienteCF.TabIndex = 3
        Me.bCargarClienteCF.Text = "bCargarClienteCF"
        Me.bCargarClienteCF.UseVisualStyleBackColor = True
        '
        'bFacturarMasivo
        '
        Me.bFacturarMasivo.Location = New System.Drawing.Point(254, 168)
        Me.bFacturarMasivo.Name = "bFacturarMasivo"
        Me.bFacturarMasivo.Size = New System.Drawing.Size(121, 53)
        Me.bFacturarMasivo.TabIndex = 3
        Me.bFacturarMasivo.Text = "bFacturarMasivo"
        Me.bFacturarMasivo.UseVisualStyleBackColor = True
        '
        'nRepeticiones
        '
        Me.nRepeticiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nRepeticiones.Location = New System.Drawing.Point(128, 227)
        Me.nRepeticiones.Name = "nRepeticiones"
        Me.nRepeticiones.Size = New System.Drawing.Size(120, 26)
        Me.nRepeticiones.TabIndex = 4
        '
        'barra
        '
        Me.barra.Location = New System.Drawing.Point(127, 259)
        Me.barra.Name = "barra"
        Me.barra.Size = New System.Drawing.Size(394, 64)
        Me.barra.TabIndex = 5
        '
        'lestado
        '
        '
        '
        '
        Me.lestado.BackgroundStyle.Class = ""
        Me.lestado.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lestado.Location = New System.Drawing.Point(128, 329)
        Me.lestado.Name = "lestado"
        Me.lestado.Size = New System.Drawing.Size(75, 23)
        Me.lestado.TabIndex = 6
        Me.lestado.Text = "lestado"
        '
        'dlog
        '
        Me.dlog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dlog.Location = New System.Drawing.Point(8, 358)
        Me.dlog.Name = "dlog"
        Me.dlog.Size = New System.Drawing.Size(513, 159)
        Me.dlog.TabIndex = 7
        '
        'pruebasdte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 544)
        Me.Controls.Add(Me.dlog)
        Me.Controls.Add(Me.lestado)
        Me.Controls.Add(Me.barra)
        Me.Controls.Add(Me.nRepeticiones)
        Me.Controls.Add(Me.bFacturarMasivo)
        Me.Controls.Add(Me.bCargarClienteCF)
        Me.Controls.Add(Me.tIdOperacionNC)
        Me.Controls.Add(Me.tIdCliente)
        Me.Controls.Add(Me.tDuiNit)
        Me.Controls.Add(Me.tNombreCliente)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.cbTipoDte)
        Me.Name = "pruebasdte"
        Me.Text = "pruebasdte"
        CType(Me.nRepeticiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dlog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cbTipoDte As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tNombreCliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tDuiNit As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tIdCliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tIdOperacionNC As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bCargarClienteCF As System.Windows.Forms.Button
    Friend WithEvents bFacturarMasivo As System.Windows.Forms.Button
    Friend WithEvents nRepeticiones As System.Windows.Forms.NumericUpDown
    Friend WithEvents barra As System.Windows.Forms.ProgressBar
    Friend WithEvents lestado As DevComponents.DotNetBar.LabelX
    Friend WithEvents dlog As System.Windows.Forms.DataGridView
End Class
