<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_admindte_edit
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
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.totra_ref = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.ttransferencia_ref = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tcheque_ref = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.ttarjeta = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.totraformadepago = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ttransferencia = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.tcheque = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tefectivo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.tdte = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tid = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.tvuelto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.ttotalapagar = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tidcliente = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.tcliente = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.tcuentaporcobrar = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.tpagos = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.beditarjson = New System.Windows.Forms.Button()
        Me.bguardar = New System.Windows.Forms.Button()
        Me.beditarid = New System.Windows.Forms.PictureBox()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.testado = New DevComponents.DotNetBar.Controls.TextBoxX()
        CType(Me.beditarid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.BackgroundStyle.PaddingLeft = 35
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Tai Le", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(0, 0)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(817, 70)
        Me.LabelX1.TabIndex = 12
        Me.LabelX1.Text = "Edicion de DTE"
        '
        'LabelX23
        '
        Me.LabelX23.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX23.BackgroundStyle.Class = ""
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(451, 247)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(56, 20)
        Me.LabelX23.TabIndex = 46
        Me.LabelX23.Text = "REF. OTR."
        '
        'totra_ref
        '
        Me.totra_ref.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.totra_ref.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.totra_ref.Border.BackColor = System.Drawing.SystemColors.Control
        Me.totra_ref.Border.Class = "TextBoxBorder"
        Me.totra_ref.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totra_ref.Border.PaddingLeft = 70
        Me.totra_ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totra_ref.ForeColor = System.Drawing.Color.Black
        Me.totra_ref.Location = New System.Drawing.Point(445, 244)
        Me.totra_ref.Name = "totra_ref"
        Me.totra_ref.Size = New System.Drawing.Size(320, 26)
        Me.totra_ref.TabIndex = 45
        '
        'LabelX21
        '
        Me.LabelX21.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX21.BackgroundStyle.Class = ""
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(451, 217)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(56, 20)
        Me.LabelX21.TabIndex = 42
        Me.LabelX21.Text = "REF. TRA."
        '
        'LabelX20
        '
        Me.LabelX20.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX20.BackgroundStyle.Class = ""
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(451, 188)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(56, 20)
        Me.LabelX20.TabIndex = 43
        Me.LabelX20.Text = "REF. CH."
        '
        'ttransferencia_ref
        '
        Me.ttransferencia_ref.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ttransferencia_ref.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttransferencia_ref.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttransferencia_ref.Border.Class = "TextBoxBorder"
        Me.ttransferencia_ref.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttransferencia_ref.Border.PaddingLeft = 70
        Me.ttransferencia_ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttransferencia_ref.ForeColor = System.Drawing.Color.Black
        Me.ttransferencia_ref.Location = New System.Drawing.Point(445, 214)
        Me.ttransferencia_ref.Name = "ttransferencia_ref"
        Me.ttransferencia_ref.Size = New System.Drawing.Size(320, 26)
        Me.ttransferencia_ref.TabIndex = 40
        '
        'tcheque_ref
        '
        Me.tcheque_ref.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tcheque_ref.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcheque_ref.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcheque_ref.Border.Class = "TextBoxBorder"
        Me.tcheque_ref.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcheque_ref.Border.PaddingLeft = 70
        Me.tcheque_ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcheque_ref.ForeColor = System.Drawing.Color.Black
        Me.tcheque_ref.Location = New System.Drawing.Point(445, 185)
        Me.tcheque_ref.Name = "tcheque_ref"
        Me.tcheque_ref.Size = New System.Drawing.Size(320, 26)
        Me.tcheque_ref.TabIndex = 41
        '
        'LabelX19
        '
        Me.LabelX19.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX19.BackgroundStyle.Class = ""
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(39, 218)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(56, 20)
        Me.LabelX19.TabIndex = 39
        Me.LabelX19.Text = "TARJETA"
        '
        'LabelX12
        '
        Me.LabelX12.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(251, 247)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(56, 20)
        Me.LabelX12.TabIndex = 37
        Me.LabelX12.Text = "OTROS"
        '
        'LabelX18
        '
        Me.LabelX18.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(251, 217)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(56, 20)
        Me.LabelX18.TabIndex = 38
        Me.LabelX18.Text = "TRANS."
        '
        'ttarjeta
        '
        Me.ttarjeta.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ttarjeta.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttarjeta.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttarjeta.Border.Class = "TextBoxBorder"
        Me.ttarjeta.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttarjeta.Border.PaddingLeft = 70
        Me.ttarjeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttarjeta.ForeColor = System.Drawing.Color.Black
        Me.ttarjeta.Location = New System.Drawing.Point(33, 215)
        Me.ttarjeta.Name = "ttarjeta"
        Me.ttarjeta.Size = New System.Drawing.Size(206, 26)
        Me.ttarjeta.TabIndex = 34
        '
        'totraformadepago
        '
        Me.totraformadepago.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.totraformadepago.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.totraformadepago.Border.BackColor = System.Drawing.SystemColors.Control
        Me.totraformadepago.Border.Class = "TextBoxBorder"
        Me.totraformadepago.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totraformadepago.Border.PaddingLeft = 70
        Me.totraformadepago.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totraformadepago.ForeColor = System.Drawing.Color.Black
        Me.totraformadepago.Location = New System.Drawing.Point(245, 244)
        Me.totraformadepago.Name = "totraformadepago"
        Me.totraformadepago.Size = New System.Drawing.Size(194, 26)
        Me.totraformadepago.TabIndex = 35
        '
        'ttransferencia
        '
        Me.ttransferencia.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ttransferencia.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttransferencia.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttransferencia.Border.Class = "TextBoxBorder"
        Me.ttransferencia.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttransferencia.Border.PaddingLeft = 70
        Me.ttransferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttransferencia.ForeColor = System.Drawing.Color.Black
        Me.ttransferencia.Location = New System.Drawing.Point(245, 214)
        Me.ttransferencia.Name = "ttransferencia"
        Me.ttransferencia.Size = New System.Drawing.Size(194, 26)
        Me.ttransferencia.TabIndex = 36
        '
        'LabelX17
        '
        Me.LabelX17.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(251, 188)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(56, 20)
        Me.LabelX17.TabIndex = 32
        Me.LabelX17.Text = "CHEQUE"
        '
        'LabelX14
        '
        Me.LabelX14.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(39, 189)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(56, 20)
        Me.LabelX14.TabIndex = 33
        Me.LabelX14.Text = "EFECTIVO"
        '
        'tcheque
        '
        Me.tcheque.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tcheque.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcheque.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcheque.Border.Class = "TextBoxBorder"
        Me.tcheque.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcheque.Border.PaddingLeft = 70
        Me.tcheque.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcheque.ForeColor = System.Drawing.Color.Black
        Me.tcheque.Location = New System.Drawing.Point(245, 185)
        Me.tcheque.Name = "tcheque"
        Me.tcheque.Size = New System.Drawing.Size(194, 26)
        Me.tcheque.TabIndex = 30
        '
        'tefectivo
        '
        Me.tefectivo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tefectivo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tefectivo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tefectivo.Border.BackColor2 = System.Drawing.SystemColors.Control
        Me.tefectivo.Border.Class = "TextBoxBorder"
        Me.tefectivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tefectivo.Border.PaddingLeft = 70
        Me.tefectivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tefectivo.ForeColor = System.Drawing.Color.Black
        Me.tefectivo.Location = New System.Drawing.Point(33, 186)
        Me.tefectivo.Name = "tefectivo"
        Me.tefectivo.Size = New System.Drawing.Size(206, 26)
        Me.tefectivo.TabIndex = 31
        '
        'LabelX2
        '
        Me.LabelX2.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(251, 156)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(56, 20)
        Me.LabelX2.TabIndex = 49
        Me.LabelX2.Text = "DTE"
        '
        'tdte
        '
        Me.tdte.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tdte.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tdte.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdte.Border.Class = "TextBoxBorder"
        Me.tdte.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdte.Border.PaddingLeft = 70
        Me.tdte.Enabled = False
        Me.tdte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdte.ForeColor = System.Drawing.Color.Black
        Me.tdte.Location = New System.Drawing.Point(245, 153)
        Me.tdte.Name = "tdte"
        Me.tdte.Size = New System.Drawing.Size(520, 26)
        Me.tdte.TabIndex = 48
        '
        'tid
        '
        Me.tid.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tid.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tid.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tid.Border.Class = "TextBoxBorder"
        Me.tid.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tid.Border.PaddingLeft = 70
        Me.tid.Enabled = False
        Me.tid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tid.ForeColor = System.Drawing.Color.Black
        Me.tid.Location = New System.Drawing.Point(33, 154)
        Me.tid.Name = "tid"
        Me.tid.Size = New System.Drawing.Size(206, 26)
        Me.tid.TabIndex = 34
        '
        'LabelX3
        '
        Me.LabelX3.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(39, 157)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(56, 20)
        Me.LabelX3.TabIndex = 39
        Me.LabelX3.Text = "iD (DTE)"
        '
        'tvuelto
        '
        Me.tvuelto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tvuelto.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tvuelto.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tvuelto.Border.Class = "TextBoxBorder"
        Me.tvuelto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tvuelto.Border.PaddingLeft = 70
        Me.tvuelto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvuelto.ForeColor = System.Drawing.Color.Black
        Me.tvuelto.Location = New System.Drawing.Point(33, 244)
        Me.tvuelto.Name = "tvuelto"
        Me.tvuelto.Size = New System.Drawing.Size(206, 26)
        Me.tvuelto.TabIndex = 34
        '
        'LabelX4
        '
        Me.LabelX4.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(39, 247)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(56, 20)
        Me.LabelX4.TabIndex = 39
        Me.LabelX4.Text = "VUELTO"
        '
        'LabelX5
        '
        Me.LabelX5.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(47, 341)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(235, 24)
        Me.LabelX5.TabIndex = 51
        Me.LabelX5.Text = "TOTAL A PAGAR"
        '
        'ttotalapagar
        '
        Me.ttotalapagar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ttotalapagar.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttotalapagar.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttotalapagar.Border.Class = "TextBoxBorder"
        Me.ttotalapagar.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttotalapagar.Border.PaddingLeft = 275
        Me.ttotalapagar.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttotalapagar.ForeColor = System.Drawing.Color.Black
        Me.ttotalapagar.Location = New System.Drawing.Point(39, 333)
        Me.ttotalapagar.Name = "ttotalapagar"
        Me.ttotalapagar.ReadOnly = True
        Me.ttotalapagar.Size = New System.Drawing.Size(726, 44)
        Me.ttotalapagar.TabIndex = 50
        Me.ttotalapagar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tidcliente
        '
        Me.tidcliente.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tidcliente.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tidcliente.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tidcliente.Border.Class = "TextBoxBorder"
        Me.tidcliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tidcliente.Border.PaddingLeft = 70
        Me.tidcliente.Border.PaddingRight = 30
        Me.tidcliente.Enabled = False
        Me.tidcliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tidcliente.ForeColor = System.Drawing.Color.Black
        Me.tidcliente.Location = New System.Drawing.Point(33, 125)
        Me.tidcliente.Name = "tidcliente"
        Me.tidcliente.Size = New System.Drawing.Size(206, 26)
        Me.tidcliente.TabIndex = 34
        '
        'LabelX6
        '
        Me.LabelX6.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(39, 128)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(56, 20)
        Me.LabelX6.TabIndex = 39
        Me.LabelX6.Text = "iD (Cliente)"
        '
        'tcliente
        '
        Me.tcliente.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tcliente.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcliente.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcliente.Border.Class = "TextBoxBorder"
        Me.tcliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcliente.Border.PaddingLeft = 70
        Me.tcliente.Enabled = False
        Me.tcliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcliente.ForeColor = System.Drawing.Color.Black
        Me.tcliente.Location = New System.Drawing.Point(245, 124)
        Me.tcliente.Name = "tcliente"
        Me.tcliente.Size = New System.Drawing.Size(520, 26)
        Me.tcliente.TabIndex = 48
        '
        'LabelX7
        '
        Me.LabelX7.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(251, 127)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(56, 20)
        Me.LabelX7.TabIndex = 49
        Me.LabelX7.Text = "CLIENTE"
        '
        'tcuentaporcobrar
        '
        Me.tcuentaporcobrar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tcuentaporcobrar.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcuentaporcobrar.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcuentaporcobrar.Border.Class = "TextBoxBorder"
        Me.tcuentaporcobrar.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcuentaporcobrar.Border.PaddingLeft = 275
        Me.tcuentaporcobrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcuentaporcobrar.ForeColor = System.Drawing.Color.Black
        Me.tcuentaporcobrar.Location = New System.Drawing.Point(39, 383)
        Me.tcuentaporcobrar.Name = "tcuentaporcobrar"
        Me.tcuentaporcobrar.ReadOnly = True
        Me.tcuentaporcobrar.Size = New System.Drawing.Size(726, 44)
        Me.tcuentaporcobrar.TabIndex = 50
        Me.tcuentaporcobrar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX8
        '
        Me.LabelX8.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(47, 391)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(235, 24)
        Me.LabelX8.TabIndex = 51
        Me.LabelX8.Text = "A CXC"
        '
        'tpagos
        '
        Me.tpagos.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tpagos.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tpagos.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tpagos.Border.Class = "TextBoxBorder"
        Me.tpagos.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tpagos.Border.PaddingLeft = 275
        Me.tpagos.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpagos.ForeColor = System.Drawing.Color.Black
        Me.tpagos.Location = New System.Drawing.Point(39, 283)
        Me.tpagos.Name = "tpagos"
        Me.tpagos.ReadOnly = True
        Me.tpagos.Size = New System.Drawing.Size(726, 44)
        Me.tpagos.TabIndex = 50
        Me.tpagos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX9
        '
        Me.LabelX9.Anchor = System.Windows.Forms.AnchorStyles.Top
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.Location = New System.Drawing.Point(47, 291)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(235, 24)
        Me.LabelX9.TabIndex = 51
        Me.LabelX9.Text = "PAGOS REALIZADOS"
        '
        'beditarjson
        '
        Me.beditarjson.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beditarjson.Image = My.Resources.Resources.json_25
        Me.beditarjson.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.beditarjson.Location = New System.Drawing.Point(39, 435)
        Me.beditarjson.Name = "beditarjson"
        Me.beditarjson.Size = New System.Drawing.Size(165, 59)
        Me.beditarjson.TabIndex = 52
        Me.beditarjson.Text = "Editor de Json"
        Me.beditarjson.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.beditarjson.UseVisualStyleBackColor = True
        '
        'bguardar
        '
        Me.bguardar.BackColor = System.Drawing.Color.Cornsilk
        Me.bguardar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bguardar.Font = New System.Drawing.Font("Microsoft Tai Le", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bguardar.Image = My.Resources.Resources.actualizar25
        Me.bguardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bguardar.Location = New System.Drawing.Point(210, 435)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(555, 59)
        Me.bguardar.TabIndex = 47
        Me.bguardar.Text = "Actualizar Registro"
        Me.bguardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bguardar.UseVisualStyleBackColor = False
        '
        'beditarid
        '
        Me.beditarid.Image = My.Resources.Resources.edit_25
        Me.beditarid.Location = New System.Drawing.Point(214, 128)
        Me.beditarid.Name = "beditarid"
        Me.beditarid.Size = New System.Drawing.Size(20, 20)
        Me.beditarid.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.beditarid.TabIndex = 53
        Me.beditarid.TabStop = False
        '
        'LabelX10
        '
        Me.LabelX10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(476, 20)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(92, 24)
        Me.LabelX10.TabIndex = 55
        Me.LabelX10.Text = "ESTADO"
        '
        'testado
        '
        Me.testado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.testado.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.testado.Border.BackColor = System.Drawing.SystemColors.Control
        Me.testado.Border.Class = "TextBoxBorder"
        Me.testado.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.testado.Border.PaddingLeft = 100
        Me.testado.Enabled = False
        Me.testado.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testado.ForeColor = System.Drawing.Color.Black
        Me.testado.Location = New System.Drawing.Point(473, 11)
        Me.testado.Name = "testado"
        Me.testado.ReadOnly = True
        Me.testado.Size = New System.Drawing.Size(332, 44)
        Me.testado.TabIndex = 54
        Me.testado.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'f_admindte_edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(817, 520)
        Me.Controls.Add(Me.LabelX10)
        Me.Controls.Add(Me.testado)
        Me.Controls.Add(Me.beditarid)
        Me.Controls.Add(Me.beditarjson)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.LabelX9)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.tcuentaporcobrar)
        Me.Controls.Add(Me.tpagos)
        Me.Controls.Add(Me.ttotalapagar)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.tcliente)
        Me.Controls.Add(Me.tdte)
        Me.Controls.Add(Me.bguardar)
        Me.Controls.Add(Me.LabelX23)
        Me.Controls.Add(Me.totra_ref)
        Me.Controls.Add(Me.LabelX21)
        Me.Controls.Add(Me.LabelX20)
        Me.Controls.Add(Me.ttransferencia_ref)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.tcheque_ref)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.LabelX19)
        Me.Controls.Add(Me.LabelX12)
        Me.Controls.Add(Me.tidcliente)
        Me.Controls.Add(Me.LabelX18)
        Me.Controls.Add(Me.tid)
        Me.Controls.Add(Me.tvuelto)
        Me.Controls.Add(Me.ttarjeta)
        Me.Controls.Add(Me.totraformadepago)
        Me.Controls.Add(Me.ttransferencia)
        Me.Controls.Add(Me.LabelX17)
        Me.Controls.Add(Me.LabelX14)
        Me.Controls.Add(Me.tcheque)
        Me.Controls.Add(Me.tefectivo)
        Me.Controls.Add(Me.LabelX1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f_admindte_edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_admindte_edit"
        CType(Me.beditarid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents totra_ref As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttransferencia_ref As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcheque_ref As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttarjeta As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents totraformadepago As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ttransferencia As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcheque As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tefectivo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bguardar As System.Windows.Forms.Button
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tdte As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tid As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tvuelto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttotalapagar As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tidcliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcuentaporcobrar As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tpagos As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents beditarjson As System.Windows.Forms.Button
    Friend WithEvents beditarid As System.Windows.Forms.PictureBox
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents testado As DevComponents.DotNetBar.Controls.TextBoxX
End Class
