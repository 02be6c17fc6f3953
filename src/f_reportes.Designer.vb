<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_reportes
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.tcxc_saldos = New System.Windows.Forms.RadioButton
        Me.tcxc = New System.Windows.Forms.RadioButton
        Me.tcxp = New System.Windows.Forms.RadioButton
        Me.tcajaxrango = New System.Windows.Forms.RadioButton
        Me.tabonos = New System.Windows.Forms.RadioButton
        Me.tarqueo = New System.Windows.Forms.RadioButton
        Me.tgastosxcaja = New System.Windows.Forms.RadioButton
        Me.tcajageneral = New System.Windows.Forms.RadioButton
        Me.ttipodeventas = New System.Windows.Forms.RadioButton
        Me.tventasporproductos = New System.Windows.Forms.RadioButton
        Me.tgastos = New System.Windows.Forms.RadioButton
        Me.tcompras = New System.Windows.Forms.RadioButton
        Me.tventas = New System.Windows.Forms.RadioButton
        Me.tkardex = New System.Windows.Forms.RadioButton
        Me.tinventario = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lcodigo = New DevComponents.DotNetBar.LabelX
        Me.tcodigo = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.tfiltro = New System.Windows.Forms.ComboBox
        Me.tsucursal = New System.Windows.Forms.ComboBox
        Me.thasta = New System.Windows.Forms.DateTimePicker
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.lfiltro = New DevComponents.DotNetBar.LabelX
        Me.tdesde = New System.Windows.Forms.DateTimePicker
        Me.lsucursales = New DevComponents.DotNetBar.LabelX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.r_inventarioxfecha = New System.Windows.Forms.LinkLabel
        Me.r_sujetoexcluido = New System.Windows.Forms.RadioButton
        Me.r_notasdecredito = New System.Windows.Forms.RadioButton
        Me.r_librodeventascf = New System.Windows.Forms.RadioButton
        Me.r_librodeventasfactura = New System.Windows.Forms.RadioButton
        Me.r_vetasxdte = New System.Windows.Forms.RadioButton
        Me.bimprimirenticket = New System.Windows.Forms.Button
        Me.bimprimir = New System.Windows.Forms.Button
        Me.darqueo = New System.Windows.Forms.DataGridView
        Me.cfecha = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cfechacount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.darqueo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.tcxc_saldos)
        Me.GroupBox1.Controls.Add(Me.tcxc)
        Me.GroupBox1.Controls.Add(Me.tcxp)
        Me.GroupBox1.Controls.Add(Me.tcajaxrango)
        Me.GroupBox1.Controls.Add(Me.tabonos)
        Me.GroupBox1.Controls.Add(Me.tarqueo)
        Me.GroupBox1.Controls.Add(Me.tgastosxcaja)
        Me.GroupBox1.Controls.Add(Me.tcajageneral)
        Me.GroupBox1.Controls.Add(Me.ttipodeventas)
        Me.GroupBox1.Controls.Add(Me.tventasporproductos)
        Me.GroupBox1.Controls.Add(Me.tgastos)
        Me.GroupBox1.Controls.Add(Me.tcompras)
        Me.GroupBox1.Controls.Add(Me.tventas)
        Me.GroupBox1.Controls.Add(Me.tkardex)
        Me.GroupBox1.Controls.Add(Me.tinventario)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(178, 398)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selecciona el tipo de Reporte"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 108)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(147, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Cuentas x Pagar (Saldos))"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'tcxc_saldos
        '
        Me.tcxc_saldos.AutoSize = True
        Me.tcxc_saldos.Location = New System.Drawing.Point(6, 62)
        Me.tcxc_saldos.Name = "tcxc_saldos"
        Me.tcxc_saldos.Size = New System.Drawing.Size(150, 17)
        Me.tcxc_saldos.TabIndex = 0
        Me.tcxc_saldos.TabStop = True
        Me.tcxc_saldos.Text = "Cuentas x Cobrar (Saldos))"
        Me.tcxc_saldos.UseVisualStyleBackColor = True
        '
        'tcxc
        '
        Me.tcxc.AutoSize = True
        Me.tcxc.Location = New System.Drawing.Point(6, 39)
        Me.tcxc.Name = "tcxc"
        Me.tcxc.Size = New System.Drawing.Size(106, 17)
        Me.tcxc.TabIndex = 0
        Me.tcxc.TabStop = True
        Me.tcxc.Text = "Cuentas x Cobrar"
        Me.tcxc.UseVisualStyleBackColor = True
        '
        'tcxp
        '
        Me.tcxp.AutoSize = True
        Me.tcxp.Location = New System.Drawing.Point(6, 85)
        Me.tcxp.Name = "tcxp"
        Me.tcxp.Size = New System.Drawing.Size(103, 17)
        Me.tcxp.TabIndex = 0
        Me.tcxp.TabStop = True
        Me.tcxp.Text = "Cuentas x Pagar"
        Me.tcxp.UseVisualStyleBackColor = True
        '
        'tcajaxrango
        '
        Me.tcajaxrango.AutoSize = True
        Me.tcajaxrango.Location = New System.Drawing.Point(6, 154)
        Me.tcajaxrango.Name = "tcajaxrango"
        Me.tcajaxrango.Size = New System.Drawing.Size(134, 17)
        Me.tcajaxrango.TabIndex = 0
        Me.tcajaxrango.TabStop = True
        Me.tcajaxrango.Text = "Caja x Rango de fecha"
        Me.tcajaxrango.UseVisualStyleBackColor = True
        '
        'tabonos
        '
        Me.tabonos.AutoSize = True
        Me.tabonos.ForeColor = System.Drawing.Color.Black
        Me.tabonos.Location = New System.Drawing.Point(6, 19)
        Me.tabonos.Name = "tabonos"
        Me.tabonos.Size = New System.Drawing.Size(61, 17)
        Me.tabonos.TabIndex = 0
        Me.tabonos.TabStop = True
        Me.tabonos.Text = "Abonos"
        Me.tabonos.UseVisualStyleBackColor = True
        '
        'tarqueo
        '
        Me.tarqueo.AutoSize = True
        Me.tarqueo.Location = New System.Drawing.Point(6, 362)
        Me.tarqueo.Name = "tarqueo"
        Me.tarqueo.Size = New System.Drawing.Size(98, 17)
        Me.tarqueo.TabIndex = 0
        Me.tarqueo.TabStop = True
        Me.tarqueo.Text = "Arqueo de Caja"
        Me.tarqueo.UseVisualStyleBackColor = True
        '
        'tgastosxcaja
        '
        Me.tgastosxcaja.AutoSize = True
        Me.tgastosxcaja.ForeColor = System.Drawing.Color.Black
        Me.tgastosxcaja.Location = New System.Drawing.Point(6, 293)
        Me.tgastosxcaja.Name = "tgastosxcaja"
        Me.tgastosxcaja.Size = New System.Drawing.Size(90, 17)
        Me.tgastosxcaja.TabIndex = 0
        Me.tgastosxcaja.TabStop = True
        Me.tgastosxcaja.Text = "Gastos x Caja"
        Me.tgastosxcaja.UseVisualStyleBackColor = True
        '
        'tcajageneral
        '
        Me.tcajageneral.AutoSize = True
        Me.tcajageneral.Location = New System.Drawing.Point(6, 131)
        Me.tcajageneral.Name = "tcajageneral"
        Me.tcajageneral.Size = New System.Drawing.Size(93, 17)
        Me.tcajageneral.TabIndex = 0
        Me.tcajageneral.TabStop = True
        Me.tcajageneral.Text = "Caja Completa"
        Me.tcajageneral.UseVisualStyleBackColor = True
        '
        'ttipodeventas
        '
        Me.ttipodeventas.AutoSize = True
        Me.ttipodeventas.Location = New System.Drawing.Point(6, 339)
        Me.ttipodeventas.Name = "ttipodeventas"
        Me.ttipodeventas.Size = New System.Drawing.Size(166, 17)
        Me.ttipodeventas.TabIndex = 0
        Me.ttipodeventas.TabStop = True
        Me.ttipodeventas.Text = "Tipo de Ventas por Productos"
        Me.ttipodeventas.UseVisualStyleBackColor = True
        '
        'tventasporproductos
        '
        Me.tventasporproductos.AutoSize = True
        Me.tventasporproductos.Location = New System.Drawing.Point(6, 316)
        Me.tventasporproductos.Name = "tventasporproductos"
        Me.tventasporproductos.Size = New System.Drawing.Size(127, 17)
        Me.tventasporproductos.TabIndex = 0
        Me.tventasporproductos.TabStop = True
        Me.tventasporproductos.Text = "Ventas por Productos"
        Me.tventasporproductos.UseVisualStyleBackColor = True
        '
        'tgastos
        '
        Me.tgastos.AutoSize = True
        Me.tgastos.Location = New System.Drawing.Point(6, 270)
        Me.tgastos.Name = "tgastos"
        Me.tgastos.Size = New System.Drawing.Size(58, 17)
        Me.tgastos.TabIndex = 0
        Me.tgastos.TabStop = True
        Me.tgastos.Text = "Gastos"
        Me.tgastos.UseVisualStyleBackColor = True
        '
        'tcompras
        '
        Me.tcompras.AutoSize = True
        Me.tcompras.Location = New System.Drawing.Point(6, 247)
        Me.tcompras.Name = "tcompras"
        Me.tcompras.Size = New System.Drawing.Size(66, 17)
        Me.tcompras.TabIndex = 0
        Me.tcompras.TabStop = True
        Me.tcompras.Text = "Compras"
        Me.tcompras.UseVisualStyleBackColor = True
        '
        'tventas
        '
        Me.tventas.AutoSize = True
        Me.tventas.Location = New System.Drawing.Point(6, 224)
        Me.tventas.Name = "tventas"
        Me.tventas.Size = New System.Drawing.Size(58, 17)
        Me.tventas.TabIndex = 0
        Me.tventas.TabStop = True
        Me.tventas.Text = "Ventas"
        Me.tventas.UseVisualStyleBackColor = True
        '
        'tkardex
        '
        Me.tkardex.AutoSize = True
        Me.tkardex.ForeColor = System.Drawing.Color.Black
        Me.tkardex.Location = New System.Drawing.Point(6, 201)
        Me.tkardex.Name = "tkardex"
        Me.tkardex.Size = New System.Drawing.Size(58, 17)
        Me.tkardex.TabIndex = 0
        Me.tkardex.TabStop = True
        Me.tkardex.Text = "Kardex"
        Me.tkardex.UseVisualStyleBackColor = True
        '
        'tinventario
        '
        Me.tinventario.AutoSize = True
        Me.tinventario.Location = New System.Drawing.Point(6, 178)
        Me.tinventario.Name = "tinventario"
        Me.tinventario.Size = New System.Drawing.Size(77, 17)
        Me.tinventario.TabIndex = 0
        Me.tinventario.TabStop = True
        Me.tinventario.Text = "Inventarios"
        Me.tinventario.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lcodigo)
        Me.GroupBox2.Controls.Add(Me.tcodigo)
        Me.GroupBox2.Controls.Add(Me.tfiltro)
        Me.GroupBox2.Controls.Add(Me.tsucursal)
        Me.GroupBox2.Controls.Add(Me.thasta)
        Me.GroupBox2.Controls.Add(Me.LabelX2)
        Me.GroupBox2.Controls.Add(Me.lfiltro)
        Me.GroupBox2.Controls.Add(Me.tdesde)
        Me.GroupBox2.Controls.Add(Me.lsucursales)
        Me.GroupBox2.Controls.Add(Me.LabelX1)
        Me.GroupBox2.Location = New System.Drawing.Point(196, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(257, 233)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parametros"
        '
        'lcodigo
        '
        '
        '
        '
        Me.lcodigo.BackgroundStyle.Class = ""
        Me.lcodigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lcodigo.Location = New System.Drawing.Point(20, 187)
        Me.lcodigo.Name = "lcodigo"
        Me.lcodigo.Size = New System.Drawing.Size(48, 20)
        Me.lcodigo.TabIndex = 11
        Me.lcodigo.Text = "CODIGO"
        '
        'tcodigo
        '
        Me.tcodigo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.tcodigo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcodigo.Border.Class = "TextBoxBorder"
        Me.tcodigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigo.Border.PaddingLeft = 60
        Me.tcodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcodigo.ForeColor = System.Drawing.Color.Black
        Me.tcodigo.Location = New System.Drawing.Point(15, 184)
        Me.tcodigo.Name = "tcodigo"
        Me.tcodigo.Size = New System.Drawing.Size(228, 26)
        Me.tcodigo.TabIndex = 10
        '
        'tfiltro
        '
        Me.tfiltro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tfiltro.FormattingEnabled = True
        Me.tfiltro.Location = New System.Drawing.Point(15, 142)
        Me.tfiltro.Name = "tfiltro"
        Me.tfiltro.Size = New System.Drawing.Size(228, 21)
        Me.tfiltro.TabIndex = 4
        '
        'tsucursal
        '
        Me.tsucursal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tsucursal.FormattingEnabled = True
        Me.tsucursal.Location = New System.Drawing.Point(15, 91)
        Me.tsucursal.Name = "tsucursal"
        Me.tsucursal.Size = New System.Drawing.Size(228, 21)
        Me.tsucursal.TabIndex = 4
        '
        'thasta
        '
        Me.thasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.thasta.Location = New System.Drawing.Point(132, 40)
        Me.thasta.Name = "thasta"
        Me.thasta.Size = New System.Drawing.Size(111, 20)
        Me.thasta.TabIndex = 2
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(134, 25)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(53, 15)
        Me.LabelX2.TabIndex = 3
        Me.LabelX2.Text = "Hasta"
        '
        'lfiltro
        '
        '
        '
        '
        Me.lfiltro.BackgroundStyle.Class = ""
        Me.lfiltro.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lfiltro.Location = New System.Drawing.Point(17, 126)
        Me.lfiltro.Name = "lfiltro"
        Me.lfiltro.Size = New System.Drawing.Size(226, 15)
        Me.lfiltro.TabIndex = 1
        Me.lfiltro.Text = "Filtro"
        '
        'tdesde
        '
        Me.tdesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tdesde.Location = New System.Drawing.Point(15, 40)
        Me.tdesde.Name = "tdesde"
        Me.tdesde.Size = New System.Drawing.Size(111, 20)
        Me.tdesde.TabIndex = 0
        '
        'lsucursales
        '
        '
        '
        '
        Me.lsucursales.BackgroundStyle.Class = ""
        Me.lsucursales.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lsucursales.Location = New System.Drawing.Point(17, 75)
        Me.lsucursales.Name = "lsucursales"
        Me.lsucursales.Size = New System.Drawing.Size(226, 15)
        Me.lsucursales.TabIndex = 1
        Me.lsucursales.Text = "Sucursal"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(17, 25)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(53, 15)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "Desde"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.r_inventarioxfecha)
        Me.GroupBox3.Controls.Add(Me.r_sujetoexcluido)
        Me.GroupBox3.Controls.Add(Me.r_notasdecredito)
        Me.GroupBox3.Controls.Add(Me.r_librodeventascf)
        Me.GroupBox3.Controls.Add(Me.r_librodeventasfactura)
        Me.GroupBox3.Controls.Add(Me.r_vetasxdte)
        Me.GroupBox3.Location = New System.Drawing.Point(459, 17)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(178, 364)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reportes Contables"
        '
        'r_inventarioxfecha
        '
        Me.r_inventarioxfecha.AutoSize = True
        Me.r_inventarioxfecha.LinkColor = System.Drawing.Color.RoyalBlue
        Me.r_inventarioxfecha.Location = New System.Drawing.Point(24, 125)
        Me.r_inventarioxfecha.Name = "r_inventarioxfecha"
        Me.r_inventarioxfecha.Size = New System.Drawing.Size(101, 13)
        Me.r_inventarioxfecha.TabIndex = 1
        Me.r_inventarioxfecha.TabStop = True
        Me.r_inventarioxfecha.Text = "Inventario a x fecha"
        '
        'r_sujetoexcluido
        '
        Me.r_sujetoexcluido.AutoSize = True
        Me.r_sujetoexcluido.Location = New System.Drawing.Point(6, 105)
        Me.r_sujetoexcluido.Name = "r_sujetoexcluido"
        Me.r_sujetoexcluido.Size = New System.Drawing.Size(139, 17)
        Me.r_sujetoexcluido.TabIndex = 0
        Me.r_sujetoexcluido.TabStop = True
        Me.r_sujetoexcluido.Text = "Libro de Sujeto Excluido"
        Me.r_sujetoexcluido.UseVisualStyleBackColor = True
        '
        'r_notasdecredito
        '
        Me.r_notasdecredito.AutoSize = True
        Me.r_notasdecredito.Location = New System.Drawing.Point(6, 86)
        Me.r_notasdecredito.Name = "r_notasdecredito"
        Me.r_notasdecredito.Size = New System.Drawing.Size(145, 17)
        Me.r_notasdecredito.TabIndex = 0
        Me.r_notasdecredito.TabStop = True
        Me.r_notasdecredito.Text = "Libro de Notas de Credito"
        Me.r_notasdecredito.UseVisualStyleBackColor = True
        '
        'r_librodeventascf
        '
        Me.r_librodeventascf.AutoSize = True
        Me.r_librodeventascf.Location = New System.Drawing.Point(6, 68)
        Me.r_librodeventascf.Name = "r_librodeventascf"
        Me.r_librodeventascf.Size = New System.Drawing.Size(158, 17)
        Me.r_librodeventascf.TabIndex = 0
        Me.r_librodeventascf.TabStop = True
        Me.r_librodeventascf.Text = "Libro de ventas Creditos Fis."
        Me.r_librodeventascf.UseVisualStyleBackColor = True
        '
        'r_librodeventasfactura
        '
        Me.r_librodeventasfactura.AutoSize = True
        Me.r_librodeventasfactura.Location = New System.Drawing.Point(6, 49)
        Me.r_librodeventasfactura.Name = "r_librodeventasfactura"
        Me.r_librodeventasfactura.Size = New System.Drawing.Size(142, 17)
        Me.r_librodeventasfactura.TabIndex = 0
        Me.r_librodeventasfactura.TabStop = True
        Me.r_librodeventasfactura.Text = "Libro de ventas Facturas"
        Me.r_librodeventasfactura.UseVisualStyleBackColor = True
        '
        'r_vetasxdte
        '
        Me.r_vetasxdte.AutoSize = True
        Me.r_vetasxdte.Location = New System.Drawing.Point(6, 31)
        Me.r_vetasxdte.Name = "r_vetasxdte"
        Me.r_vetasxdte.Size = New System.Drawing.Size(91, 17)
        Me.r_vetasxdte.TabIndex = 0
        Me.r_vetasxdte.TabStop = True
        Me.r_vetasxdte.Text = "Ventas x DTE"
        Me.r_vetasxdte.UseVisualStyleBackColor = True
        '
        'bimprimirenticket
        '
        Me.bimprimirenticket.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bimprimirenticket.Image = My.Resources.Resources.impresora50
        Me.bimprimirenticket.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bimprimirenticket.Location = New System.Drawing.Point(196, 304)
        Me.bimprimirenticket.Name = "bimprimirenticket"
        Me.bimprimirenticket.Size = New System.Drawing.Size(257, 49)
        Me.bimprimirenticket.TabIndex = 1
        Me.bimprimirenticket.Text = "Imprimir en Ticket"
        Me.bimprimirenticket.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bimprimirenticket.UseVisualStyleBackColor = True
        '
        'bimprimir
        '
        Me.bimprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bimprimir.Image = My.Resources.Resources.impresora50
        Me.bimprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bimprimir.Location = New System.Drawing.Point(196, 251)
        Me.bimprimir.Name = "bimprimir"
        Me.bimprimir.Size = New System.Drawing.Size(257, 49)
        Me.bimprimir.TabIndex = 1
        Me.bimprimir.Text = "Imprimir"
        Me.bimprimir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bimprimir.UseVisualStyleBackColor = True
        '
        'darqueo
        '
        Me.darqueo.AllowUserToAddRows = False
        Me.darqueo.AllowUserToDeleteRows = False
        Me.darqueo.BackgroundColor = System.Drawing.SystemColors.Control
        Me.darqueo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.darqueo.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.darqueo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.darqueo.ColumnHeadersHeight = 20
        Me.darqueo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cfecha, Me.cfechacount})
        Me.darqueo.EnableHeadersVisualStyles = False
        Me.darqueo.GridColor = System.Drawing.SystemColors.Control
        Me.darqueo.Location = New System.Drawing.Point(12, 434)
        Me.darqueo.Name = "darqueo"
        Me.darqueo.RowHeadersVisible = False
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.darqueo.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.darqueo.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.darqueo.RowTemplate.Height = 20
        Me.darqueo.Size = New System.Drawing.Size(338, 236)
        Me.darqueo.TabIndex = 50
        '
        'cfecha
        '
        Me.cfecha.HeaderText = "CONCEPTO"
        Me.cfecha.Name = "cfecha"
        Me.cfecha.Width = 150
        '
        'cfechacount
        '
        Me.cfechacount.HeaderText = "VALOR"
        Me.cfechacount.Name = "cfechacount"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(390, 434)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "consultar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'f_reportes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 422)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.darqueo)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.bimprimirenticket)
        Me.Controls.Add(Me.bimprimir)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "f_reportes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reportes"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.darqueo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tcxc As System.Windows.Forms.RadioButton
    Friend WithEvents tcxp As System.Windows.Forms.RadioButton
    Friend WithEvents tcajageneral As System.Windows.Forms.RadioButton
    Friend WithEvents tventas As System.Windows.Forms.RadioButton
    Friend WithEvents tinventario As System.Windows.Forms.RadioButton
    Friend WithEvents bimprimir As System.Windows.Forms.Button
    Friend WithEvents tkardex As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tsucursal As System.Windows.Forms.ComboBox
    Friend WithEvents thasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tdesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents lsucursales As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tfiltro As System.Windows.Forms.ComboBox
    Friend WithEvents lfiltro As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcajaxrango As System.Windows.Forms.RadioButton
    Friend WithEvents tcompras As System.Windows.Forms.RadioButton
    Friend WithEvents tcxc_saldos As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents tgastos As System.Windows.Forms.RadioButton
    Friend WithEvents lcodigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcodigo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tventasporproductos As System.Windows.Forms.RadioButton
    Friend WithEvents ttipodeventas As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents r_vetasxdte As System.Windows.Forms.RadioButton
    Friend WithEvents r_librodeventasfactura As System.Windows.Forms.RadioButton
    Friend WithEvents r_librodeventascf As System.Windows.Forms.RadioButton
    Friend WithEvents bimprimirenticket As System.Windows.Forms.Button
    Friend WithEvents r_sujetoexcluido As System.Windows.Forms.RadioButton
    Friend WithEvents r_notasdecredito As System.Windows.Forms.RadioButton
    Friend WithEvents tarqueo As System.Windows.Forms.RadioButton
    Friend WithEvents darqueo As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cfecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cfechacount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents r_inventarioxfecha As System.Windows.Forms.LinkLabel
    Friend WithEvents tabonos As System.Windows.Forms.RadioButton
    Friend WithEvents tgastosxcaja As System.Windows.Forms.RadioButton
End Class
