<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class emisordte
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ttipodte = New System.Windows.Forms.ComboBox()
        Me.tmetodo = New System.Windows.Forms.ComboBox()
        Me.gcliente = New System.Windows.Forms.GroupBox()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.colcodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colcantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coldescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colprecio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coltipodeventa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colguardado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coleliminar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.tnombrecliente = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdui = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tnit = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tnrc = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ttelefono = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tcorreo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdireccion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdepartamento = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdepto_codigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tmunicipio = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tmunicipio_codigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tpais = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tcodigopais = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tactividad = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tactividad_codigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tdocrelacionado = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tcodigodebarras = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tidoperaciones = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btipoprecio = New DevComponents.DotNetBar.ButtonX()
        Me.bactividad = New DevComponents.DotNetBar.ButtonX()
        Me.bbuscarcliente = New DevComponents.DotNetBar.ButtonX()
        Me.blimpiarcliente = New DevComponents.DotNetBar.ButtonX()
        Me.bbuscarproducto = New DevComponents.DotNetBar.ButtonX()
        Me.bnuevo = New DevComponents.DotNetBar.ButtonX()
        Me.bfacturar = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.lcaja = New DevComponents.DotNetBar.LabelX()
        Me.tafectas = New DevComponents.DotNetBar.LabelX()
        Me.texentas = New DevComponents.DotNetBar.LabelX()
        Me.tnosujetas = New DevComponents.DotNetBar.LabelX()
        Me.tiva = New DevComponents.DotNetBar.LabelX()
        Me.ttotal = New DevComponents.DotNetBar.LabelX()
        Me.Panel1.SuspendLayout()
        Me.gcliente.SuspendLayout()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Controls.Add(Me.lcaja)
        Me.Panel1.Controls.Add(Me.ttipodte)
        Me.Panel1.Controls.Add(Me.tmetodo)
        Me.Panel1.Controls.Add(Me.btipoprecio)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1180, 60)
        Me.Panel1.TabIndex = 0
        '
        'ttipodte
        '
        Me.ttipodte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ttipodte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttipodte.Location = New System.Drawing.Point(220, 16)
        Me.ttipodte.Name = "ttipodte"
        Me.ttipodte.Size = New System.Drawing.Size(300, 28)
        Me.ttipodte.TabIndex = 1
        '
        'tmetodo
        '
        Me.tmetodo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tmetodo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmetodo.Items.AddRange(New Object() {"VENTA", "COMPRA"})
        Me.tmetodo.Location = New System.Drawing.Point(530, 16)
        Me.tmetodo.Name = "tmetodo"
        Me.tmetodo.Size = New System.Drawing.Size(120, 28)
        Me.tmetodo.TabIndex = 2
        '
        'gcliente
        '
        Me.gcliente.Controls.Add(Me.tnombrecliente)
        Me.gcliente.Controls.Add(Me.tdui)
        Me.gcliente.Controls.Add(Me.tnit)
        Me.gcliente.Controls.Add(Me.tnrc)
        Me.gcliente.Controls.Add(Me.ttelefono)
        Me.gcliente.Controls.Add(Me.tcorreo)
        Me.gcliente.Controls.Add(Me.tdireccion)
        Me.gcliente.Controls.Add(Me.tdepartamento)
        Me.gcliente.Controls.Add(Me.tdepto_codigo)
        Me.gcliente.Controls.Add(Me.tmunicipio)
        Me.gcliente.Controls.Add(Me.tmunicipio_codigo)
        Me.gcliente.Controls.Add(Me.tpais)
        Me.gcliente.Controls.Add(Me.tcodigopais)
        Me.gcliente.Controls.Add(Me.tactividad)
        Me.gcliente.Controls.Add(Me.tactividad_codigo)
        Me.gcliente.Controls.Add(Me.tdocrelacionado)
        Me.gcliente.Controls.Add(Me.bactividad)
        Me.gcliente.Controls.Add(Me.bbuscarcliente)
        Me.gcliente.Controls.Add(Me.blimpiarcliente)
        Me.gcliente.Location = New System.Drawing.Point(12, 66)
        Me.gcliente.Name = "gcliente"
        Me.gcliente.Size = New System.Drawing.Size(1156, 130)
        Me.gcliente.TabIndex = 3
        Me.gcliente.TabStop = False
        Me.gcliente.Text = "DATOS DEL CLIENTE"
        '
        'tnombrecliente
        '
        Me.tnombrecliente.Border.Class = "TextBoxBorder"
        Me.tnombrecliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnombrecliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnombrecliente.Location = New System.Drawing.Point(10, 20)
        Me.tnombrecliente.Name = "tnombrecliente"
        Me.tnombrecliente.Size = New System.Drawing.Size(360, 24)
        Me.tnombrecliente.TabIndex = 4
        Me.tnombrecliente.WatermarkText = "Nombre del cliente"
        '
        'tdui
        '
        Me.tdui.Border.Class = "TextBoxBorder"
        Me.tdui.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdui.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdui.Location = New System.Drawing.Point(375, 20)
        Me.tdui.Name = "tdui"
        Me.tdui.Size = New System.Drawing.Size(130, 24)
        Me.tdui.TabIndex = 5
        Me.tdui.WatermarkText = "DUI"
        '
        'tnit
        '
        Me.tnit.Border.Class = "TextBoxBorder"
        Me.tnit.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnit.Location = New System.Drawing.Point(510, 20)
        Me.tnit.Name = "tnit"
        Me.tnit.Size = New System.Drawing.Size(150, 24)
        Me.tnit.TabIndex = 6
        Me.tnit.WatermarkText = "NIT"
        '
        'tnrc
        '
        Me.tnrc.Border.Class = "TextBoxBorder"
        Me.tnrc.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tnrc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnrc.Location = New System.Drawing.Point(665, 20)
        Me.tnrc.Name = "tnrc"
        Me.tnrc.Size = New System.Drawing.Size(110, 24)
        Me.tnrc.TabIndex = 7
        Me.tnrc.WatermarkText = "NRC"
        '
        'ttelefono
        '
        Me.ttelefono.Border.Class = "TextBoxBorder"
        Me.ttelefono.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ttelefono.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttelefono.Location = New System.Drawing.Point(780, 20)
        Me.ttelefono.Name = "ttelefono"
        Me.ttelefono.Size = New System.Drawing.Size(130, 24)
        Me.ttelefono.TabIndex = 8
        Me.ttelefono.WatermarkText = "Telefono"
        '
        'tcorreo
        '
        Me.tcorreo.Border.Class = "TextBoxBorder"
        Me.tcorreo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcorreo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcorreo.Location = New System.Drawing.Point(915, 20)
        Me.tcorreo.Name = "tcorreo"
        Me.tcorreo.Size = New System.Drawing.Size(230, 24)
        Me.tcorreo.TabIndex = 9
        Me.tcorreo.WatermarkText = "Correo"
        '
        'tdireccion
        '
        Me.tdireccion.Border.Class = "TextBoxBorder"
        Me.tdireccion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdireccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdireccion.Location = New System.Drawing.Point(10, 50)
        Me.tdireccion.Name = "tdireccion"
        Me.tdireccion.Size = New System.Drawing.Size(360, 24)
        Me.tdireccion.TabIndex = 10
        Me.tdireccion.WatermarkText = "Direccion"
        '
        'tdepartamento
        '
        Me.tdepartamento.Border.Class = "TextBoxBorder"
        Me.tdepartamento.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdepartamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdepartamento.Location = New System.Drawing.Point(375, 50)
        Me.tdepartamento.Name = "tdepartamento"
        Me.tdepartamento.Size = New System.Drawing.Size(130, 24)
        Me.tdepartamento.TabIndex = 11
        Me.tdepartamento.WatermarkText = "Departamento"
        '
        'tdepto_codigo
        '
        Me.tdepto_codigo.Border.Class = "TextBoxBorder"
        Me.tdepto_codigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdepto_codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdepto_codigo.Location = New System.Drawing.Point(510, 50)
        Me.tdepto_codigo.Name = "tdepto_codigo"
        Me.tdepto_codigo.Size = New System.Drawing.Size(50, 24)
        Me.tdepto_codigo.TabIndex = 12
        Me.tdepto_codigo.WatermarkText = "Cod."
        '
        'tmunicipio
        '
        Me.tmunicipio.Border.Class = "TextBoxBorder"
        Me.tmunicipio.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tmunicipio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmunicipio.Location = New System.Drawing.Point(565, 50)
        Me.tmunicipio.Name = "tmunicipio"
        Me.tmunicipio.Size = New System.Drawing.Size(160, 24)
        Me.tmunicipio.TabIndex = 13
        Me.tmunicipio.WatermarkText = "Municipio"
        '
        'tmunicipio_codigo
        '
        Me.tmunicipio_codigo.Border.Class = "TextBoxBorder"
        Me.tmunicipio_codigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tmunicipio_codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmunicipio_codigo.Location = New System.Drawing.Point(730, 50)
        Me.tmunicipio_codigo.Name = "tmunicipio_codigo"
        Me.tmunicipio_codigo.Size = New System.Drawing.Size(45, 24)
        Me.tmunicipio_codigo.TabIndex = 14
        Me.tmunicipio_codigo.WatermarkText = "Cod."
        '
        'tpais
        '
        Me.tpais.Border.Class = "TextBoxBorder"
        Me.tpais.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tpais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpais.Location = New System.Drawing.Point(780, 50)
        Me.tpais.Name = "tpais"
        Me.tpais.Size = New System.Drawing.Size(130, 24)
        Me.tpais.TabIndex = 15
        Me.tpais.WatermarkText = "Pais"
        '
        'tcodigopais
        '
        Me.tcodigopais.Border.Class = "TextBoxBorder"
        Me.tcodigopais.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigopais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcodigopais.Location = New System.Drawing.Point(915, 50)
        Me.tcodigopais.Name = "tcodigopais"
        Me.tcodigopais.Size = New System.Drawing.Size(50, 24)
        Me.tcodigopais.TabIndex = 16
        Me.tcodigopais.WatermarkText = "Cod."
        '
        'tactividad
        '
        Me.tactividad.Border.Class = "TextBoxBorder"
        Me.tactividad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tactividad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tactividad.Location = New System.Drawing.Point(10, 80)
        Me.tactividad.Name = "tactividad"
        Me.tactividad.Size = New System.Drawing.Size(360, 24)
        Me.tactividad.TabIndex = 17
        Me.tactividad.WatermarkText = "Actividad economica"
        '
        'tactividad_codigo
        '
        Me.tactividad_codigo.Border.Class = "TextBoxBorder"
        Me.tactividad_codigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tactividad_codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tactividad_codigo.Location = New System.Drawing.Point(375, 80)
        Me.tactividad_codigo.Name = "tactividad_codigo"
        Me.tactividad_codigo.Size = New System.Drawing.Size(130, 24)
        Me.tactividad_codigo.TabIndex = 18
        Me.tactividad_codigo.WatermarkText = "Cod. actividad"
        '
        'tdocrelacionado
        '
        Me.tdocrelacionado.Border.Class = "TextBoxBorder"
        Me.tdocrelacionado.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tdocrelacionado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdocrelacionado.Location = New System.Drawing.Point(915, 80)
        Me.tdocrelacionado.Name = "tdocrelacionado"
        Me.tdocrelacionado.Size = New System.Drawing.Size(230, 24)
        Me.tdocrelacionado.TabIndex = 19
        Me.tdocrelacionado.WatermarkText = "Doc. relacionado (id operacion)"
        '
        'tcodigodebarras
        '
        Me.tcodigodebarras.Border.Class = "TextBoxBorder"
        Me.tcodigodebarras.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigodebarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcodigodebarras.Location = New System.Drawing.Point(12, 204)
        Me.tcodigodebarras.Name = "tcodigodebarras"
        Me.tcodigodebarras.Size = New System.Drawing.Size(400, 32)
        Me.tcodigodebarras.TabIndex = 20
        Me.tcodigodebarras.WatermarkText = "Codigo de barras [Enter]"
        '
        'tidoperaciones
        '
        Me.tidoperaciones.Border.Class = "TextBoxBorder"
        Me.tidoperaciones.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tidoperaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tidoperaciones.Location = New System.Drawing.Point(574, 204)
        Me.tidoperaciones.Name = "tidoperaciones"
        Me.tidoperaciones.Size = New System.Drawing.Size(200, 32)
        Me.tidoperaciones.TabIndex = 21
        Me.tidoperaciones.WatermarkText = "Orden / mesa"
        '
        'btipoprecio
        '
        Me.btipoprecio.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btipoprecio.Location = New System.Drawing.Point(660, 14)
        Me.btipoprecio.Name = "btipoprecio"
        Me.btipoprecio.Size = New System.Drawing.Size(110, 32)
        Me.btipoprecio.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btipoprecio.TabIndex = 22
        Me.btipoprecio.Text = "Precio 1"
        '
        'bactividad
        '
        Me.bactividad.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.bactividad.Location = New System.Drawing.Point(510, 78)
        Me.bactividad.Name = "bactividad"
        Me.bactividad.Size = New System.Drawing.Size(100, 28)
        Me.bactividad.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bactividad.TabIndex = 23
        Me.bactividad.Text = "Actividad"
        '
        'bbuscarcliente
        '
        Me.bbuscarcliente.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.bbuscarcliente.Location = New System.Drawing.Point(615, 78)
        Me.bbuscarcliente.Name = "bbuscarcliente"
        Me.bbuscarcliente.Size = New System.Drawing.Size(160, 28)
        Me.bbuscarcliente.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bbuscarcliente.TabIndex = 24
        Me.bbuscarcliente.Text = "Buscar cliente [F3]"
        '
        'blimpiarcliente
        '
        Me.blimpiarcliente.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.blimpiarcliente.Location = New System.Drawing.Point(780, 78)
        Me.blimpiarcliente.Name = "blimpiarcliente"
        Me.blimpiarcliente.Size = New System.Drawing.Size(130, 28)
        Me.blimpiarcliente.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.blimpiarcliente.TabIndex = 25
        Me.blimpiarcliente.Text = "Limpiar cliente"
        '
        'bbuscarproducto
        '
        Me.bbuscarproducto.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.bbuscarproducto.Location = New System.Drawing.Point(418, 204)
        Me.bbuscarproducto.Name = "bbuscarproducto"
        Me.bbuscarproducto.Size = New System.Drawing.Size(150, 32)
        Me.bbuscarproducto.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bbuscarproducto.TabIndex = 26
        Me.bbuscarproducto.Text = "Buscar [F2]"
        '
        'bnuevo
        '
        Me.bnuevo.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.bnuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnuevo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnuevo.Location = New System.Drawing.Point(820, 600)
        Me.bnuevo.Name = "bnuevo"
        Me.bnuevo.Size = New System.Drawing.Size(150, 80)
        Me.bnuevo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bnuevo.TabIndex = 27
        Me.bnuevo.Text = "NUEVO"
        '
        'bfacturar
        '
        Me.bfacturar.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.bfacturar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bfacturar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bfacturar.Location = New System.Drawing.Point(980, 600)
        Me.bfacturar.Name = "bfacturar"
        Me.bfacturar.Size = New System.Drawing.Size(188, 80)
        Me.bfacturar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bfacturar.TabIndex = 28
        Me.bfacturar.Text = "FACTURAR [F12]"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.White
        Me.LabelX1.Location = New System.Drawing.Point(12, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(200, 36)
        Me.LabelX1.TabIndex = 29
        Me.LabelX1.Text = "EMISOR DE DTE"
        '
        'lcaja
        '
        Me.lcaja.BackgroundStyle.Class = ""
        Me.lcaja.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcaja.ForeColor = System.Drawing.Color.White
        Me.lcaja.Location = New System.Drawing.Point(790, 14)
        Me.lcaja.Name = "lcaja"
        Me.lcaja.Size = New System.Drawing.Size(370, 32)
        Me.lcaja.TabIndex = 30
        Me.lcaja.Text = "CAJA :"
        '
        'tafectas
        '
        Me.tafectas.BackgroundStyle.Class = ""
        Me.tafectas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tafectas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tafectas.Location = New System.Drawing.Point(12, 592)
        Me.tafectas.Name = "tafectas"
        Me.tafectas.Size = New System.Drawing.Size(190, 24)
        Me.tafectas.TabIndex = 31
        Me.tafectas.Text = "GRAVADAS : $ 0.00"
        '
        'texentas
        '
        Me.texentas.BackgroundStyle.Class = ""
        Me.texentas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texentas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.texentas.Location = New System.Drawing.Point(212, 592)
        Me.texentas.Name = "texentas"
        Me.texentas.Size = New System.Drawing.Size(190, 24)
        Me.texentas.TabIndex = 32
        Me.texentas.Text = "EXENTAS : $ 0.00"
        '
        'tnosujetas
        '
        Me.tnosujetas.BackgroundStyle.Class = ""
        Me.tnosujetas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tnosujetas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tnosujetas.Location = New System.Drawing.Point(412, 592)
        Me.tnosujetas.Name = "tnosujetas"
        Me.tnosujetas.Size = New System.Drawing.Size(190, 24)
        Me.tnosujetas.TabIndex = 33
        Me.tnosujetas.Text = "NO SUJETAS : $ 0.00"
        '
        'tiva
        '
        Me.tiva.BackgroundStyle.Class = ""
        Me.tiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tiva.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tiva.Location = New System.Drawing.Point(612, 592)
        Me.tiva.Name = "tiva"
        Me.tiva.Size = New System.Drawing.Size(190, 24)
        Me.tiva.TabIndex = 34
        Me.tiva.Text = "IVA 13% : $ 0.00"
        '
        'ttotal
        '
        Me.ttotal.BackgroundStyle.Class = ""
        Me.ttotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ttotal.Location = New System.Drawing.Point(12, 620)
        Me.ttotal.Name = "ttotal"
        Me.ttotal.Size = New System.Drawing.Size(600, 60)
        Me.ttotal.TabIndex = 35
        Me.ttotal.Text = "TOTAL : $ 0.00"
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        Me.ddatos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ddatos.BackgroundColor = System.Drawing.Color.White
        Me.ddatos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colcodigo, Me.colcantidad, Me.coldescripcion, Me.colprecio, Me.coltotal, Me.coltipodeventa, Me.colguardado, Me.coleliminar})
        Me.ddatos.Location = New System.Drawing.Point(12, 244)
        Me.ddatos.Name = "ddatos"
        Me.ddatos.RowHeadersVisible = False
        Me.ddatos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ddatos.Size = New System.Drawing.Size(1156, 340)
        Me.ddatos.TabIndex = 36
        '
        'colcodigo
        '
        Me.colcodigo.HeaderText = "CODIGO"
        Me.colcodigo.Name = "colcodigo"
        Me.colcodigo.ReadOnly = True
        Me.colcodigo.Width = 110
        '
        'colcantidad
        '
        Me.colcantidad.HeaderText = "CANT."
        Me.colcantidad.Name = "colcantidad"
        Me.colcantidad.Width = 70
        '
        'coldescripcion
        '
        Me.coldescripcion.HeaderText = "DESCRIPCION"
        Me.coldescripcion.Name = "coldescripcion"
        Me.coldescripcion.ReadOnly = True
        Me.coldescripcion.Width = 420
        '
        'colprecio
        '
        Me.colprecio.HeaderText = "P/U"
        Me.colprecio.Name = "colprecio"
        Me.colprecio.ReadOnly = True
        Me.colprecio.Width = 90
        '
        'coltotal
        '
        Me.coltotal.HeaderText = "TOTAL"
        Me.coltotal.Name = "coltotal"
        Me.coltotal.ReadOnly = True
        Me.coltotal.Width = 100
        '
        'coltipodeventa
        '
        Me.coltipodeventa.HeaderText = "TIPO DE VENTA"
        Me.coltipodeventa.Name = "coltipodeventa"
        Me.coltipodeventa.ReadOnly = True
        Me.coltipodeventa.Width = 110
        '
        'colguardado
        '
        Me.colguardado.HeaderText = "GUARD."
        Me.colguardado.Name = "colguardado"
        Me.colguardado.ReadOnly = True
        Me.colguardado.Visible = False
        Me.colguardado.Width = 60
        '
        'coleliminar
        '
        Me.coleliminar.HeaderText = "ELM."
        Me.coleliminar.Name = "coleliminar"
        Me.coleliminar.Text = "X"
        Me.coleliminar.UseColumnTextForButtonValue = True
        Me.coleliminar.Width = 50
        '
        'emisordte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1180, 690)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.tcodigodebarras)
        Me.Controls.Add(Me.tidoperaciones)
        Me.Controls.Add(Me.bbuscarproducto)
        Me.Controls.Add(Me.bnuevo)
        Me.Controls.Add(Me.bfacturar)
        Me.Controls.Add(Me.tafectas)
        Me.Controls.Add(Me.texentas)
        Me.Controls.Add(Me.tnosujetas)
        Me.Controls.Add(Me.tiva)
        Me.Controls.Add(Me.ttotal)
        Me.Controls.Add(Me.gcliente)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "emisordte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emisor de DTE"
        Me.Panel1.ResumeLayout(False)
        Me.gcliente.ResumeLayout(False)
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ttipodte As System.Windows.Forms.ComboBox
    Friend WithEvents tmetodo As System.Windows.Forms.ComboBox
    Friend WithEvents gcliente As System.Windows.Forms.GroupBox
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents colcodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colcantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coldescripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colprecio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltipodeventa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colguardado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coleliminar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents tnombrecliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdui As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tnit As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tnrc As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ttelefono As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcorreo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdireccion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdepartamento As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdepto_codigo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tmunicipio As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tmunicipio_codigo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tpais As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcodigopais As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tactividad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tactividad_codigo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tdocrelacionado As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tcodigodebarras As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tidoperaciones As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btipoprecio As DevComponents.DotNetBar.ButtonX
    Friend WithEvents bactividad As DevComponents.DotNetBar.ButtonX
    Friend WithEvents bbuscarcliente As DevComponents.DotNetBar.ButtonX
    Friend WithEvents blimpiarcliente As DevComponents.DotNetBar.ButtonX
    Friend WithEvents bbuscarproducto As DevComponents.DotNetBar.ButtonX
    Friend WithEvents bnuevo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents bfacturar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lcaja As DevComponents.DotNetBar.LabelX
    Friend WithEvents tafectas As DevComponents.DotNetBar.LabelX
    Friend WithEvents texentas As DevComponents.DotNetBar.LabelX
    Friend WithEvents tnosujetas As DevComponents.DotNetBar.LabelX
    Friend WithEvents tiva As DevComponents.DotNetBar.LabelX
    Friend WithEvents ttotal As DevComponents.DotNetBar.LabelX
End Class
