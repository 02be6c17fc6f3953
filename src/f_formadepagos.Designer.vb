<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_formadepagos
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
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.bborrarotros = New System.Windows.Forms.PictureBox()
        Me.bborrartransferencia = New System.Windows.Forms.PictureBox()
        Me.bborrarcheque = New System.Windows.Forms.PictureBox()
        Me.bborrartarjeta = New System.Windows.Forms.PictureBox()
        Me.bborrarefectivo = New System.Windows.Forms.PictureBox()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.totra_ref = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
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
        Me.tcliente = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox5.SuspendLayout()
        CType(Me.bborrarotros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bborrartransferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bborrarcheque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bborrartarjeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bborrarefectivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.bborrarotros)
        Me.GroupBox5.Controls.Add(Me.bborrartransferencia)
        Me.GroupBox5.Controls.Add(Me.bborrarcheque)
        Me.GroupBox5.Controls.Add(Me.bborrartarjeta)
        Me.GroupBox5.Controls.Add(Me.bborrarefectivo)
        Me.GroupBox5.Controls.Add(Me.LabelX23)
        Me.GroupBox5.Controls.Add(Me.totra_ref)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Controls.Add(Me.LabelX21)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.Button3)
        Me.GroupBox5.Controls.Add(Me.LabelX20)
        Me.GroupBox5.Controls.Add(Me.ttransferencia_ref)
        Me.GroupBox5.Controls.Add(Me.tcheque_ref)
        Me.GroupBox5.Controls.Add(Me.LabelX19)
        Me.GroupBox5.Controls.Add(Me.LabelX12)
        Me.GroupBox5.Controls.Add(Me.LabelX18)
        Me.GroupBox5.Controls.Add(Me.ttarjeta)
        Me.GroupBox5.Controls.Add(Me.totraformadepago)
        Me.GroupBox5.Controls.Add(Me.ttransferencia)
        Me.GroupBox5.Controls.Add(Me.LabelX17)
        Me.GroupBox5.Controls.Add(Me.LabelX14)
        Me.GroupBox5.Controls.Add(Me.tcheque)
        Me.GroupBox5.Controls.Add(Me.tefectivo)
        Me.GroupBox5.Location = New System.Drawing.Point(35, 199)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(863, 295)
        Me.GroupBox5.TabIndex = 24
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "FORMAS DE PAGO Y OTRAS ESPECIFICACIONES"
        '
        'bborrarotros
        '
        Me.bborrarotros.Image = My.Resources.Resources.delete25
        Me.bborrarotros.Location = New System.Drawing.Point(804, 239)
        Me.bborrarotros.Name = "bborrarotros"
        Me.bborrarotros.Size = New System.Drawing.Size(39, 31)
        Me.bborrarotros.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bborrarotros.TabIndex = 34
        Me.bborrarotros.TabStop = False
        '
        'bborrartransferencia
        '
        Me.bborrartransferencia.Image = My.Resources.Resources.delete25
        Me.bborrartransferencia.Location = New System.Drawing.Point(804, 190)
        Me.bborrartransferencia.Name = "bborrartransferencia"
        Me.bborrartransferencia.Size = New System.Drawing.Size(39, 31)
        Me.bborrartransferencia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bborrartransferencia.TabIndex = 33
        Me.bborrartransferencia.TabStop = False
        '
        'bborrarcheque
        '
        Me.bborrarcheque.Image = My.Resources.Resources.delete25
        Me.bborrarcheque.Location = New System.Drawing.Point(804, 143)
        Me.bborrarcheque.Name = "bborrarcheque"
        Me.bborrarcheque.Size = New System.Drawing.Size(39, 31)
        Me.bborrarcheque.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bborrarcheque.TabIndex = 32
        Me.bborrarcheque.TabStop = False
        '
        'bborrartarjeta
        '
        Me.bborrartarjeta.Image = My.Resources.Resources.delete25
        Me.bborrartarjeta.Location = New System.Drawing.Point(804, 97)
        Me.bborrartarjeta.Name = "bborrartarjeta"
        Me.bborrartarjeta.Size = New System.Drawing.Size(39, 31)
        Me.bborrartarjeta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bborrartarjeta.TabIndex = 31
        Me.bborrartarjeta.TabStop = False
        '
        'bborrarefectivo
        '
        Me.bborrarefectivo.Image = My.Resources.Resources.delete25
        Me.bborrarefectivo.Location = New System.Drawing.Point(804, 47)
        Me.bborrarefectivo.Name = "bborrarefectivo"
        Me.bborrarefectivo.Size = New System.Drawing.Size(39, 31)
        Me.bborrarefectivo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bborrarefectivo.TabIndex = 30
        Me.bborrarefectivo.TabStop = False
        '
        'LabelX23
        '
        '
        '
        '
        Me.LabelX23.BackgroundStyle.Class = ""
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(17, 243)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(56, 20)
        Me.LabelX23.TabIndex = 22
        Me.LabelX23.Text = "REF. OTR."
        '
        'totra_ref
        '
        Me.totra_ref.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.totra_ref.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.totra_ref.Border.BackColor = System.Drawing.SystemColors.Control
        Me.totra_ref.Border.Class = "TextBoxBorder"
        Me.totra_ref.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totra_ref.Border.PaddingLeft = 70
        Me.totra_ref.Font = New System.Drawing.Font("Microsoft PhagsPa", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totra_ref.ForeColor = System.Drawing.Color.Black
        Me.totra_ref.Location = New System.Drawing.Point(11, 232)
        Me.totra_ref.Name = "totra_ref"
        Me.totra_ref.Size = New System.Drawing.Size(522, 42)
        Me.totra_ref.TabIndex = 21
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft PhagsPa", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(363, 35)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 93)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "Comprobante de crédito fiscal"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LabelX21
        '
        '
        '
        '
        Me.LabelX21.BackgroundStyle.Class = ""
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(17, 194)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(56, 20)
        Me.LabelX21.TabIndex = 15
        Me.LabelX21.Text = "REF. TRA."
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft PhagsPa", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(187, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 93)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "Factura"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft PhagsPa", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(11, 35)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(170, 93)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "Ticket"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'LabelX20
        '
        '
        '
        '
        Me.LabelX20.BackgroundStyle.Class = ""
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(17, 148)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(56, 20)
        Me.LabelX20.TabIndex = 15
        Me.LabelX20.Text = "REF. CH."
        '
        'ttransferencia_ref
        '
        Me.ttransferencia_ref.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ttransferencia_ref.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttransferencia_ref.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttransferencia_ref.Border.Class = "TextBoxBorder"
        Me.ttransferencia_ref.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttransferencia_ref.Border.PaddingLeft = 70
        Me.ttransferencia_ref.Font = New System.Drawing.Font("Microsoft PhagsPa", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttransferencia_ref.ForeColor = System.Drawing.Color.Black
        Me.ttransferencia_ref.Location = New System.Drawing.Point(11, 185)
        Me.ttransferencia_ref.Name = "ttransferencia_ref"
        Me.ttransferencia_ref.Size = New System.Drawing.Size(522, 42)
        Me.ttransferencia_ref.TabIndex = 14
        '
        'tcheque_ref
        '
        Me.tcheque_ref.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcheque_ref.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcheque_ref.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcheque_ref.Border.Class = "TextBoxBorder"
        Me.tcheque_ref.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcheque_ref.Border.PaddingLeft = 70
        Me.tcheque_ref.Font = New System.Drawing.Font("Microsoft PhagsPa", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcheque_ref.ForeColor = System.Drawing.Color.Black
        Me.tcheque_ref.Location = New System.Drawing.Point(10, 137)
        Me.tcheque_ref.Name = "tcheque_ref"
        Me.tcheque_ref.Size = New System.Drawing.Size(523, 42)
        Me.tcheque_ref.TabIndex = 14
        '
        'LabelX19
        '
        Me.LabelX19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX19.BackgroundStyle.Class = ""
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(561, 100)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(56, 20)
        Me.LabelX19.TabIndex = 13
        Me.LabelX19.Text = "TARJETA"
        '
        'LabelX12
        '
        Me.LabelX12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(561, 243)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(56, 20)
        Me.LabelX12.TabIndex = 13
        Me.LabelX12.Text = "OTROS"
        '
        'LabelX18
        '
        Me.LabelX18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(561, 197)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(56, 20)
        Me.LabelX18.TabIndex = 13
        Me.LabelX18.Text = "TRANS."
        '
        'ttarjeta
        '
        Me.ttarjeta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ttarjeta.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttarjeta.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttarjeta.Border.Class = "TextBoxBorder"
        Me.ttarjeta.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttarjeta.Border.PaddingLeft = 70
        Me.ttarjeta.Border.PaddingRight = 50
        Me.ttarjeta.Font = New System.Drawing.Font("Microsoft PhagsPa", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttarjeta.ForeColor = System.Drawing.Color.Black
        Me.ttarjeta.Location = New System.Drawing.Point(555, 89)
        Me.ttarjeta.Name = "ttarjeta"
        Me.ttarjeta.Size = New System.Drawing.Size(293, 42)
        Me.ttarjeta.TabIndex = 12
        Me.ttarjeta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totraformadepago
        '
        Me.totraformadepago.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.totraformadepago.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.totraformadepago.Border.BackColor = System.Drawing.SystemColors.Control
        Me.totraformadepago.Border.Class = "TextBoxBorder"
        Me.totraformadepago.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.totraformadepago.Border.PaddingLeft = 70
        Me.totraformadepago.Border.PaddingRight = 50
        Me.totraformadepago.Font = New System.Drawing.Font("Microsoft PhagsPa", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totraformadepago.ForeColor = System.Drawing.Color.Black
        Me.totraformadepago.Location = New System.Drawing.Point(555, 233)
        Me.totraformadepago.Name = "totraformadepago"
        Me.totraformadepago.Size = New System.Drawing.Size(293, 42)
        Me.totraformadepago.TabIndex = 12
        Me.totraformadepago.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ttransferencia
        '
        Me.ttransferencia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ttransferencia.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ttransferencia.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttransferencia.Border.Class = "TextBoxBorder"
        Me.ttransferencia.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttransferencia.Border.PaddingLeft = 70
        Me.ttransferencia.Border.PaddingRight = 50
        Me.ttransferencia.Font = New System.Drawing.Font("Microsoft PhagsPa", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttransferencia.ForeColor = System.Drawing.Color.Black
        Me.ttransferencia.Location = New System.Drawing.Point(555, 185)
        Me.ttransferencia.Name = "ttransferencia"
        Me.ttransferencia.Size = New System.Drawing.Size(293, 42)
        Me.ttransferencia.TabIndex = 12
        Me.ttransferencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX17
        '
        Me.LabelX17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(561, 148)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(56, 20)
        Me.LabelX17.TabIndex = 11
        Me.LabelX17.Text = "CHEQUE"
        '
        'LabelX14
        '
        Me.LabelX14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(561, 52)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(56, 20)
        Me.LabelX14.TabIndex = 11
        Me.LabelX14.Text = "EFECTIVO"
        '
        'tcheque
        '
        Me.tcheque.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcheque.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcheque.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcheque.Border.Class = "TextBoxBorder"
        Me.tcheque.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcheque.Border.PaddingLeft = 70
        Me.tcheque.Border.PaddingRight = 50
        Me.tcheque.Font = New System.Drawing.Font("Microsoft PhagsPa", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcheque.ForeColor = System.Drawing.Color.Black
        Me.tcheque.Location = New System.Drawing.Point(555, 137)
        Me.tcheque.Name = "tcheque"
        Me.tcheque.Size = New System.Drawing.Size(293, 42)
        Me.tcheque.TabIndex = 10
        Me.tcheque.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tefectivo
        '
        Me.tefectivo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tefectivo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tefectivo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tefectivo.Border.BackColor2 = System.Drawing.SystemColors.Control
        Me.tefectivo.Border.Class = "TextBoxBorder"
        Me.tefectivo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tefectivo.Border.PaddingLeft = 70
        Me.tefectivo.Border.PaddingRight = 50
        Me.tefectivo.Font = New System.Drawing.Font("Microsoft PhagsPa", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tefectivo.ForeColor = System.Drawing.Color.Black
        Me.tefectivo.Location = New System.Drawing.Point(555, 41)
        Me.tefectivo.Name = "tefectivo"
        Me.tefectivo.Size = New System.Drawing.Size(293, 42)
        Me.tefectivo.TabIndex = 10
        Me.tefectivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tcliente
        '
        Me.tcliente.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcliente.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcliente.Border.BackColor2 = System.Drawing.SystemColors.Control
        Me.tcliente.Border.Class = "TextBoxBorder"
        Me.tcliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcliente.Border.PaddingLeft = 130
        Me.tcliente.Border.PaddingRight = 50
        Me.tcliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcliente.ForeColor = System.Drawing.Color.Black
        Me.tcliente.Location = New System.Drawing.Point(39, 123)
        Me.tcliente.Name = "tcliente"
        Me.tcliente.Size = New System.Drawing.Size(863, 62)
        Me.tcliente.TabIndex = 26
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft PhagsPa", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(49, 131)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(99, 43)
        Me.LabelX1.TabIndex = 27
        Me.LabelX1.Text = "Cliente :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.buscar_23
        Me.PictureBox1.Location = New System.Drawing.Point(855, 132)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(43, 43)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LabelX2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(939, 97)
        Me.Panel1.TabIndex = 29
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Microsoft PhagsPa", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(39, 23)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(451, 45)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "Listo, casi terminamos para  facturarle ..."
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft PhagsPa", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(35, 500)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(863, 93)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Facturar y transmitir"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'f_formadepagos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(939, 612)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.tcliente)
        Me.Controls.Add(Me.GroupBox5)
        Me.Name = "f_formadepagos"
        Me.Text = "Formas de pago para facturacion"
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.bborrarotros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bborrartransferencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bborrarcheque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bborrartarjeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bborrarefectivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents tcliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bborrarefectivo As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents bborrarotros As System.Windows.Forms.PictureBox
    Friend WithEvents bborrartransferencia As System.Windows.Forms.PictureBox
    Friend WithEvents bborrarcheque As System.Windows.Forms.PictureBox
    Friend WithEvents bborrartarjeta As System.Windows.Forms.PictureBox
End Class
