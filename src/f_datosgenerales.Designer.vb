<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_datosgenerales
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
        Me.bguardar = New System.Windows.Forms.Button()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tactividad = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ttelefono = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tnrc = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tnit = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tnombrecomercial = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tnombre = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdepto = New System.Windows.Forms.ComboBox()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.tmunicipio = New System.Windows.Forms.ComboBox()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.tcorreo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdireccion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.tclaveprivada = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.tclavepublica = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.tclaveapi = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tcargarimagen = New System.Windows.Forms.Button()
        Me.tdui = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.tdeptocodigo = New DevComponents.DotNetBar.LabelX()
        Me.tmunicipiocodigo = New DevComponents.DotNetBar.LabelX()
        Me.tlogo = New System.Windows.Forms.PictureBox()
        Me.bbuscaractividad = New System.Windows.Forms.Button()
        Me.tcodigoactividad = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.tsubtitulo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tpiedelticket = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.bmodo = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.tlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bguardar
        '
        Me.bguardar.BackColor = System.Drawing.Color.Cornsilk
        Me.bguardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bguardar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bguardar.Location = New System.Drawing.Point(178, 630)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(316, 45)
        Me.bguardar.TabIndex = 15
        Me.bguardar.Text = "Guardar"
        Me.bguardar.UseVisualStyleBackColor = False
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX6.Font = New System.Drawing.Font("Segoe UI Semilight", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(0, 0)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(506, 93)
        Me.LabelX6.TabIndex = 95
        Me.LabelX6.Text = "Configuraciòn de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Datos Generales"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX8
        '
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(19, 303)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(95, 20)
        Me.LabelX8.TabIndex = 89
        Me.LabelX8.Text = "ACTIVIDAD ECO."
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(19, 273)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(122, 20)
        Me.LabelX3.TabIndex = 88
        Me.LabelX3.Text = "TELEFONO"
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(19, 244)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(122, 20)
        Me.LabelX2.TabIndex = 93
        Me.LabelX2.Text = "NRC"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(19, 215)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(122, 20)
        Me.LabelX1.TabIndex = 94
        Me.LabelX1.Text = "NIT"
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(19, 129)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(122, 20)
        Me.LabelX5.TabIndex = 91
        Me.LabelX5.Text = "NOMBRE COMERCIAL"
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(19, 101)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(122, 20)
        Me.LabelX4.TabIndex = 90
        Me.LabelX4.Text = "NOMBRE"
        '
        'tactividad
        '
        Me.tactividad.BackColor = System.Drawing.Color.White
        Me.tactividad.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tactividad.Border.Class = "RibbonGalleryContainer"
        Me.tactividad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tactividad.Border.PaddingLeft = 135
        Me.tactividad.Border.PaddingRight = 50
        Me.tactividad.Enabled = False
        Me.tactividad.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tactividad.ForeColor = System.Drawing.Color.Black
        Me.tactividad.Location = New System.Drawing.Point(12, 301)
        Me.tactividad.Name = "tactividad"
        Me.tactividad.Size = New System.Drawing.Size(483, 26)
        Me.tactividad.TabIndex = 7
        '
        'ttelefono
        '
        Me.ttelefono.BackColor = System.Drawing.Color.White
        Me.ttelefono.Border.BackColor = System.Drawing.SystemColors.Control
        Me.ttelefono.Border.Class = "RibbonGalleryContainer"
        Me.ttelefono.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttelefono.Border.PaddingLeft = 135
        Me.ttelefono.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.ttelefono.ForeColor = System.Drawing.Color.Black
        Me.ttelefono.Location = New System.Drawing.Point(12, 271)
        Me.ttelefono.Name = "ttelefono"
        Me.ttelefono.Size = New System.Drawing.Size(483, 26)
        Me.ttelefono.TabIndex = 6
        '
        'tnrc
        '
        Me.tnrc.BackColor = System.Drawing.Color.White
        Me.tnrc.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tnrc.Border.Class = "RibbonGalleryContainer"
        Me.tnrc.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnrc.Border.PaddingLeft = 135
        Me.tnrc.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tnrc.ForeColor = System.Drawing.Color.Black
        Me.tnrc.Location = New System.Drawing.Point(12, 242)
        Me.tnrc.Name = "tnrc"
        Me.tnrc.Size = New System.Drawing.Size(483, 26)
        Me.tnrc.TabIndex = 5
        '
        'tnit
        '
        Me.tnit.BackColor = System.Drawing.Color.White
        Me.tnit.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tnit.Border.Class = "RibbonGalleryContainer"
        Me.tnit.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnit.Border.PaddingLeft = 135
        Me.tnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tnit.ForeColor = System.Drawing.Color.Black
        Me.tnit.Location = New System.Drawing.Point(12, 213)
        Me.tnit.Name = "tnit"
        Me.tnit.Size = New System.Drawing.Size(483, 26)
        Me.tnit.TabIndex = 4
        '
        'tnombrecomercial
        '
        Me.tnombrecomercial.BackColor = System.Drawing.Color.White
        Me.tnombrecomercial.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tnombrecomercial.Border.Class = "RibbonGalleryContainer"
        Me.tnombrecomercial.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnombrecomercial.Border.PaddingLeft = 135
        Me.tnombrecomercial.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tnombrecomercial.ForeColor = System.Drawing.Color.Black
        Me.tnombrecomercial.Location = New System.Drawing.Point(12, 127)
        Me.tnombrecomercial.Name = "tnombrecomercial"
        Me.tnombrecomercial.Size = New System.Drawing.Size(483, 26)
        Me.tnombrecomercial.TabIndex = 1
        '
        'tnombre
        '
        Me.tnombre.BackColor = System.Drawing.Color.White
        Me.tnombre.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tnombre.Border.Class = "RibbonGalleryContainer"
        Me.tnombre.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnombre.Border.PaddingLeft = 135
        Me.tnombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tnombre.ForeColor = System.Drawing.Color.Black
        Me.tnombre.Location = New System.Drawing.Point(12, 99)
        Me.tnombre.Name = "tnombre"
        Me.tnombre.Size = New System.Drawing.Size(483, 26)
        Me.tnombre.TabIndex = 0
        '
        'tdepto
        '
        Me.tdepto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tdepto.FormattingEnabled = True
        Me.tdepto.Location = New System.Drawing.Point(149, 331)
        Me.tdepto.Name = "tdepto"
        Me.tdepto.Size = New System.Drawing.Size(297, 21)
        Me.tdepto.TabIndex = 8
        '
        'TextBoxX1
        '
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        Me.TextBoxX1.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX1.Border.Class = "RibbonGalleryContainer"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Border.PaddingLeft = 135
        Me.TextBoxX1.Border.PaddingRight = 50
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(12, 329)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(483, 26)
        Me.TextBoxX1.TabIndex = 84
        '
        'LabelX9
        '
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(19, 331)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(122, 20)
        Me.LabelX9.TabIndex = 89
        Me.LabelX9.Text = "DEPTO."
        '
        'TextBoxX2
        '
        Me.TextBoxX2.BackColor = System.Drawing.Color.White
        Me.TextBoxX2.Border.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxX2.Border.Class = "RibbonGalleryContainer"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.Border.PaddingLeft = 135
        Me.TextBoxX2.Border.PaddingRight = 50
        Me.TextBoxX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.TextBoxX2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX2.Location = New System.Drawing.Point(12, 356)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(483, 26)
        Me.TextBoxX2.TabIndex = 84
        '
        'LabelX10
        '
        '
        '
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(19, 358)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(122, 20)
        Me.LabelX10.TabIndex = 89
        Me.LabelX10.Text = "MUNICIPIO"
        '
        'tmunicipio
        '
        Me.tmunicipio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tmunicipio.FormattingEnabled = True
        Me.tmunicipio.Location = New System.Drawing.Point(149, 358)
        Me.tmunicipio.Name = "tmunicipio"
        Me.tmunicipio.Size = New System.Drawing.Size(297, 21)
        Me.tmunicipio.TabIndex = 9
        '
        'LabelX11
        '
        '
        '
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(18, 386)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(122, 20)
        Me.LabelX11.TabIndex = 98
        Me.LabelX11.Text = "CORREO ELEC."
        '
        'tcorreo
        '
        Me.tcorreo.BackColor = System.Drawing.Color.White
        Me.tcorreo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcorreo.Border.Class = "RibbonGalleryContainer"
        Me.tcorreo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcorreo.Border.PaddingLeft = 135
        Me.tcorreo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tcorreo.ForeColor = System.Drawing.Color.Black
        Me.tcorreo.Location = New System.Drawing.Point(11, 384)
        Me.tcorreo.Name = "tcorreo"
        Me.tcorreo.Size = New System.Drawing.Size(483, 26)
        Me.tcorreo.TabIndex = 10
        '
        'tdireccion
        '
        Me.tdireccion.BackColor = System.Drawing.Color.White
        Me.tdireccion.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdireccion.Border.Class = "RibbonGalleryContainer"
        Me.tdireccion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdireccion.Border.PaddingLeft = 135
        Me.tdireccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tdireccion.ForeColor = System.Drawing.Color.Black
        Me.tdireccion.Location = New System.Drawing.Point(12, 412)
        Me.tdireccion.Name = "tdireccion"
        Me.tdireccion.Size = New System.Drawing.Size(483, 26)
        Me.tdireccion.TabIndex = 11
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(19, 414)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(122, 20)
        Me.LabelX12.TabIndex = 98
        Me.LabelX12.Text = "DIRECCION"
        '
        'tclaveprivada
        '
        Me.tclaveprivada.BackColor = System.Drawing.Color.White
        Me.tclaveprivada.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tclaveprivada.Border.Class = "RibbonGalleryContainer"
        Me.tclaveprivada.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tclaveprivada.Border.PaddingLeft = 135
        Me.tclaveprivada.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tclaveprivada.ForeColor = System.Drawing.Color.Black
        Me.tclaveprivada.Location = New System.Drawing.Point(12, 28)
        Me.tclaveprivada.Name = "tclaveprivada"
        Me.tclaveprivada.Size = New System.Drawing.Size(264, 26)
        Me.tclaveprivada.TabIndex = 12
        '
        'LabelX13
        '
        '
        '
        '
        Me.LabelX13.BackgroundStyle.Class = ""
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(19, 30)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(122, 20)
        Me.LabelX13.TabIndex = 98
        Me.LabelX13.Text = "PRIVADA"
        '
        'tclavepublica
        '
        Me.tclavepublica.BackColor = System.Drawing.Color.White
        Me.tclavepublica.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tclavepublica.Border.Class = "RibbonGalleryContainer"
        Me.tclavepublica.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tclavepublica.Border.PaddingLeft = 135
        Me.tclavepublica.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tclavepublica.ForeColor = System.Drawing.Color.Black
        Me.tclavepublica.Location = New System.Drawing.Point(13, 56)
        Me.tclavepublica.Name = "tclavepublica"
        Me.tclavepublica.Size = New System.Drawing.Size(264, 26)
        Me.tclavepublica.TabIndex = 13
        '
        'LabelX14
        '
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(20, 58)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(122, 20)
        Me.LabelX14.TabIndex = 98
        Me.LabelX14.Text = "PUBLICA"
        '
        'tclaveapi
        '
        Me.tclaveapi.BackColor = System.Drawing.Color.White
        Me.tclaveapi.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tclaveapi.Border.Class = "RibbonGalleryContainer"
        Me.tclaveapi.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tclaveapi.Border.PaddingLeft = 135
        Me.tclaveapi.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tclaveapi.ForeColor = System.Drawing.Color.Black
        Me.tclaveapi.Location = New System.Drawing.Point(13, 84)
        Me.tclaveapi.Name = "tclaveapi"
        Me.tclaveapi.Size = New System.Drawing.Size(264, 26)
        Me.tclaveapi.TabIndex = 14
        '
        'LabelX15
        '
        '
        '
        '
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(20, 86)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(122, 20)
        Me.LabelX15.TabIndex = 98
        Me.LabelX15.Text = "API"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelX13)
        Me.GroupBox1.Controls.Add(Me.LabelX15)
        Me.GroupBox1.Controls.Add(Me.tclaveprivada)
        Me.GroupBox1.Controls.Add(Me.LabelX14)
        Me.GroupBox1.Controls.Add(Me.tclavepublica)
        Me.GroupBox1.Controls.Add(Me.tclaveapi)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 481)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(293, 126)
        Me.GroupBox1.TabIndex = 99
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Claves y Credenciales MH"
        '
        'tcargarimagen
        '
        Me.tcargarimagen.Location = New System.Drawing.Point(311, 584)
        Me.tcargarimagen.Name = "tcargarimagen"
        Me.tcargarimagen.Size = New System.Drawing.Size(184, 23)
        Me.tcargarimagen.TabIndex = 14
        Me.tcargarimagen.Text = "Cargar Logo"
        Me.tcargarimagen.UseVisualStyleBackColor = True
        Me.tcargarimagen.Visible = False
        '
        'tdui
        '
        Me.tdui.BackColor = System.Drawing.Color.White
        Me.tdui.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tdui.Border.Class = "RibbonGalleryContainer"
        Me.tdui.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdui.Border.PaddingLeft = 135
        Me.tdui.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tdui.ForeColor = System.Drawing.Color.Black
        Me.tdui.Location = New System.Drawing.Point(12, 184)
        Me.tdui.Name = "tdui"
        Me.tdui.Size = New System.Drawing.Size(483, 26)
        Me.tdui.TabIndex = 3
        '
        'LabelX7
        '
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(19, 186)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(122, 20)
        Me.LabelX7.TabIndex = 94
        Me.LabelX7.Text = "DUI"
        '
        'tdeptocodigo
        '
        '
        '
        '
        Me.tdeptocodigo.BackgroundStyle.Class = ""
        Me.tdeptocodigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdeptocodigo.Location = New System.Drawing.Point(450, 331)
        Me.tdeptocodigo.Name = "tdeptocodigo"
        Me.tdeptocodigo.Size = New System.Drawing.Size(42, 20)
        Me.tdeptocodigo.TabIndex = 89
        Me.tdeptocodigo.Text = "00"
        Me.tdeptocodigo.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tmunicipiocodigo
        '
        '
        '
        '
        Me.tmunicipiocodigo.BackgroundStyle.Class = ""
        Me.tmunicipiocodigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tmunicipiocodigo.Location = New System.Drawing.Point(450, 359)
        Me.tmunicipiocodigo.Name = "tmunicipiocodigo"
        Me.tmunicipiocodigo.Size = New System.Drawing.Size(42, 20)
        Me.tmunicipiocodigo.TabIndex = 89
        Me.tmunicipiocodigo.Text = "00"
        Me.tmunicipiocodigo.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tlogo
        '
        Me.tlogo.Location = New System.Drawing.Point(311, 485)
        Me.tlogo.Name = "tlogo"
        Me.tlogo.Size = New System.Drawing.Size(183, 122)
        Me.tlogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tlogo.TabIndex = 100
        Me.tlogo.TabStop = False
        '
        'bbuscaractividad
        '
        Me.bbuscaractividad.FlatAppearance.BorderSize = 0
        Me.bbuscaractividad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscaractividad.Image = My.Resources.Resources.buscar_23
        Me.bbuscaractividad.Location = New System.Drawing.Point(127, 302)
        Me.bbuscaractividad.Name = "bbuscaractividad"
        Me.bbuscaractividad.Size = New System.Drawing.Size(17, 23)
        Me.bbuscaractividad.TabIndex = 101
        Me.bbuscaractividad.UseVisualStyleBackColor = True
        '
        'tcodigoactividad
        '
        '
        '
        '
        Me.tcodigoactividad.BackgroundStyle.Class = ""
        Me.tcodigoactividad.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigoactividad.Location = New System.Drawing.Point(450, 304)
        Me.tcodigoactividad.Name = "tcodigoactividad"
        Me.tcodigoactividad.Size = New System.Drawing.Size(42, 20)
        Me.tcodigoactividad.TabIndex = 89
        Me.tcodigoactividad.Text = "00"
        Me.tcodigoactividad.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX16
        '
        '
        '
        '
        Me.LabelX16.BackgroundStyle.Class = ""
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(19, 157)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(122, 20)
        Me.LabelX16.TabIndex = 103
        Me.LabelX16.Text = "SUB-TITULO"
        '
        'tsubtitulo
        '
        Me.tsubtitulo.BackColor = System.Drawing.Color.White
        Me.tsubtitulo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tsubtitulo.Border.Class = "RibbonGalleryContainer"
        Me.tsubtitulo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tsubtitulo.Border.PaddingLeft = 135
        Me.tsubtitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tsubtitulo.ForeColor = System.Drawing.Color.Black
        Me.tsubtitulo.Location = New System.Drawing.Point(12, 155)
        Me.tsubtitulo.Name = "tsubtitulo"
        Me.tsubtitulo.Size = New System.Drawing.Size(483, 26)
        Me.tsubtitulo.TabIndex = 2
        '
        'tpiedelticket
        '
        Me.tpiedelticket.BackColor = System.Drawing.Color.White
        Me.tpiedelticket.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tpiedelticket.Border.Class = "RibbonGalleryContainer"
        Me.tpiedelticket.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tpiedelticket.Border.PaddingLeft = 135
        Me.tpiedelticket.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.tpiedelticket.ForeColor = System.Drawing.Color.Black
        Me.tpiedelticket.Location = New System.Drawing.Point(12, 442)
        Me.tpiedelticket.Name = "tpiedelticket"
        Me.tpiedelticket.Size = New System.Drawing.Size(483, 26)
        Me.tpiedelticket.TabIndex = 11
        '
        'LabelX17
        '
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(19, 444)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(122, 20)
        Me.LabelX17.TabIndex = 98
        Me.LabelX17.Text = "Pìe del Tiket"
        '
        'bmodo
        '
        Me.bmodo.BackColor = System.Drawing.SystemColors.Control
        Me.bmodo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bmodo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bmodo.ForeColor = System.Drawing.Color.Black
        Me.bmodo.Image = My.Resources.Resources.activasx50
        Me.bmodo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bmodo.Location = New System.Drawing.Point(11, 630)
        Me.bmodo.Name = "bmodo"
        Me.bmodo.Size = New System.Drawing.Size(161, 45)
        Me.bmodo.TabIndex = 104
        Me.bmodo.Text = "Pasar a modo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Produccion"
        Me.bmodo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bmodo.UseVisualStyleBackColor = False
        '
        'f_datosgenerales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 685)
        Me.Controls.Add(Me.bmodo)
        Me.Controls.Add(Me.LabelX16)
        Me.Controls.Add(Me.tsubtitulo)
        Me.Controls.Add(Me.bbuscaractividad)
        Me.Controls.Add(Me.tlogo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LabelX17)
        Me.Controls.Add(Me.LabelX12)
        Me.Controls.Add(Me.LabelX11)
        Me.Controls.Add(Me.tpiedelticket)
        Me.Controls.Add(Me.tdireccion)
        Me.Controls.Add(Me.tcorreo)
        Me.Controls.Add(Me.tmunicipio)
        Me.Controls.Add(Me.tdepto)
        Me.Controls.Add(Me.bguardar)
        Me.Controls.Add(Me.LabelX10)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.tmunicipiocodigo)
        Me.Controls.Add(Me.tcodigoactividad)
        Me.Controls.Add(Me.tdeptocodigo)
        Me.Controls.Add(Me.LabelX9)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.TextBoxX2)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.tactividad)
        Me.Controls.Add(Me.ttelefono)
        Me.Controls.Add(Me.tnrc)
        Me.Controls.Add(Me.tdui)
        Me.Controls.Add(Me.tnit)
        Me.Controls.Add(Me.tnombrecomercial)
        Me.Controls.Add(Me.tnombre)
        Me.Controls.Add(Me.tcargarimagen)
        Me.Name = "f_datosgenerales"
        Me.Text = "f_datosgenerales"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.tlogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bguardar As System.Windows.Forms.Button
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tactividad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ttelefono As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tnrc As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tnit As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tnombrecomercial As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tnombre As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdepto As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tmunicipio As System.Windows.Forms.ComboBox
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcorreo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdireccion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tclaveprivada As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tclavepublica As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tclaveapi As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tlogo As System.Windows.Forms.PictureBox
    Friend WithEvents tcargarimagen As System.Windows.Forms.Button
    Friend WithEvents tdui As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tdeptocodigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents tmunicipiocodigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents bbuscaractividad As System.Windows.Forms.Button
    Friend WithEvents tcodigoactividad As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tsubtitulo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tpiedelticket As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bmodo As System.Windows.Forms.Button
End Class
