<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_configuracion_facturacion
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.bimprimirticketalemitirdte = New System.Windows.Forms.CheckBox
        Me.tdespuesdeponercodigo = New System.Windows.Forms.CheckBox
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.bguardarcambios = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.timprimircotizacionesconimagenes = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.tticketrapido = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.tactualizarexistencias = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.tprintcode = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.tcostopromedio = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.tpropina = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.tmodorestaurante = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.activar_atributosdeproductos = New System.Windows.Forms.CheckBox
        Me.DteproDataSet = New DTE_Pro.dteproDataSet
        Me.badministradordesucursales = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bimprimirticketalemitirdte)
        Me.GroupBox1.Controls.Add(Me.tdespuesdeponercodigo)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(273, 171)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Facturacion"
        '
        'bimprimirticketalemitirdte
        '
        Me.bimprimirticketalemitirdte.AutoSize = True
        Me.bimprimirticketalemitirdte.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bimprimirticketalemitirdte.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.bimprimirticketalemitirdte.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bimprimirticketalemitirdte.Location = New System.Drawing.Point(18, 73)
        Me.bimprimirticketalemitirdte.Name = "bimprimirticketalemitirdte"
        Me.bimprimirticketalemitirdte.Size = New System.Drawing.Size(168, 30)
        Me.bimprimirticketalemitirdte.TabIndex = 0
        Me.bimprimirticketalemitirdte.Text = "Preguntar si quiero mandar a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "imprimir el ticket al emitir un dte"
        Me.bimprimirticketalemitirdte.UseVisualStyleBackColor = True
        '
        'tdespuesdeponercodigo
        '
        Me.tdespuesdeponercodigo.AutoSize = True
        Me.tdespuesdeponercodigo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tdespuesdeponercodigo.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.tdespuesdeponercodigo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tdespuesdeponercodigo.Location = New System.Drawing.Point(18, 37)
        Me.tdespuesdeponercodigo.Name = "tdespuesdeponercodigo"
        Me.tdespuesdeponercodigo.Size = New System.Drawing.Size(246, 30)
        Me.tdespuesdeponercodigo.TabIndex = 0
        Me.tdespuesdeponercodigo.Text = "Despues de poner el codigo, al presionar enter," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pone" & _
            "r la cantidad y luego agregar al carrito."
        Me.tdespuesdeponercodigo.UseVisualStyleBackColor = True
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.White
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(0, 0)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(595, 72)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "Configuraciones Generales"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'bguardarcambios
        '
        Me.bguardarcambios.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bguardarcambios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bguardarcambios.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bguardarcambios.ForeColor = System.Drawing.Color.White
        Me.bguardarcambios.Image = My.Resources.Resources.configuracion_save70
        Me.bguardarcambios.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bguardarcambios.Location = New System.Drawing.Point(290, 494)
        Me.bguardarcambios.Name = "bguardarcambios"
        Me.bguardarcambios.Size = New System.Drawing.Size(274, 74)
        Me.bguardarcambios.TabIndex = 2
        Me.bguardarcambios.Text = "Guardar Cambios."
        Me.bguardarcambios.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bguardarcambios.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.timprimircotizacionesconimagenes)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 265)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(273, 71)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cotizaciones"
        '
        'timprimircotizacionesconimagenes
        '
        Me.timprimircotizacionesconimagenes.AutoSize = True
        Me.timprimircotizacionesconimagenes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.timprimircotizacionesconimagenes.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.timprimircotizacionesconimagenes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.timprimircotizacionesconimagenes.Location = New System.Drawing.Point(18, 25)
        Me.timprimircotizacionesconimagenes.Name = "timprimircotizacionesconimagenes"
        Me.timprimircotizacionesconimagenes.Size = New System.Drawing.Size(178, 17)
        Me.timprimircotizacionesconimagenes.TabIndex = 0
        Me.timprimircotizacionesconimagenes.Text = "Imprimir cotizacion con imagenes"
        Me.timprimircotizacionesconimagenes.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.tticketrapido)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 342)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(273, 71)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cotizaciones"
        '
        'tticketrapido
        '
        Me.tticketrapido.AutoSize = True
        Me.tticketrapido.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tticketrapido.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.tticketrapido.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tticketrapido.Location = New System.Drawing.Point(18, 25)
        Me.tticketrapido.Name = "tticketrapido"
        Me.tticketrapido.Size = New System.Drawing.Size(153, 17)
        Me.tticketrapido.TabIndex = 0
        Me.tticketrapido.Text = "Impresion de Ticket Rapido"
        Me.tticketrapido.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.tactualizarexistencias)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 415)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(273, 56)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Existencias"
        '
        'tactualizarexistencias
        '
        Me.tactualizarexistencias.AutoSize = True
        Me.tactualizarexistencias.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tactualizarexistencias.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.tactualizarexistencias.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tactualizarexistencias.Location = New System.Drawing.Point(18, 25)
        Me.tactualizarexistencias.Name = "tactualizarexistencias"
        Me.tactualizarexistencias.Size = New System.Drawing.Size(208, 17)
        Me.tactualizarexistencias.TabIndex = 0
        Me.tactualizarexistencias.Text = "Actualizar existencias automaticamente"
        Me.tactualizarexistencias.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.tprintcode)
        Me.GroupBox5.Location = New System.Drawing.Point(291, 88)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(273, 92)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Existencias"
        '
        'tprintcode
        '
        Me.tprintcode.AutoSize = True
        Me.tprintcode.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tprintcode.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.tprintcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tprintcode.Location = New System.Drawing.Point(6, 37)
        Me.tprintcode.Name = "tprintcode"
        Me.tprintcode.Size = New System.Drawing.Size(256, 30)
        Me.tprintcode.TabIndex = 0
        Me.tprintcode.Text = "Permitir en Facturas y Creditos Fiscales aparesca " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "despues de la descrip" & _
            "cion de producto el codigo"
        Me.tprintcode.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.tcostopromedio)
        Me.GroupBox6.Location = New System.Drawing.Point(290, 188)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(273, 71)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Compras"
        '
        'tcostopromedio
        '
        Me.tcostopromedio.AutoSize = True
        Me.tcostopromedio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tcostopromedio.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.tcostopromedio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tcostopromedio.Location = New System.Drawing.Point(18, 25)
        Me.tcostopromedio.Name = "tcostopromedio"
        Me.tcostopromedio.Size = New System.Drawing.Size(170, 30)
        Me.tcostopromedio.TabIndex = 0
        Me.tcostopromedio.Text = "Aplicar el costo de la compra y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "no costo promedio."
        Me.tcostopromedio.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LabelX2)
        Me.GroupBox7.Controls.Add(Me.tpropina)
        Me.GroupBox7.Controls.Add(Me.tmodorestaurante)
        Me.GroupBox7.Location = New System.Drawing.Point(291, 265)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(273, 129)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Modo Restaurante"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Plum
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(17, 81)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(57, 14)
        Me.LabelX2.TabIndex = 4
        Me.LabelX2.Text = "Propina %"
        '
        'tpropina
        '
        Me.tpropina.Border.BackColor = System.Drawing.Color.Plum
        Me.tpropina.Border.Class = "RibbonGalleryContainer"
        Me.tpropina.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tpropina.Border.PaddingLeft = 60
        Me.tpropina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpropina.Location = New System.Drawing.Point(14, 79)
        Me.tpropina.Name = "tpropina"
        Me.tpropina.Size = New System.Drawing.Size(132, 19)
        Me.tpropina.TabIndex = 3
        Me.tpropina.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tmodorestaurante
        '
        Me.tmodorestaurante.AutoSize = True
        Me.tmodorestaurante.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tmodorestaurante.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.tmodorestaurante.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tmodorestaurante.Location = New System.Drawing.Point(18, 25)
        Me.tmodorestaurante.Name = "tmodorestaurante"
        Me.tmodorestaurante.Size = New System.Drawing.Size(247, 43)
        Me.tmodorestaurante.TabIndex = 0
        Me.tmodorestaurante.Text = "Se mostrara en el menu, el boton de Ordenes y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en crear producto pordr" & _
            "an ligar a la impresora " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cada producto"
        Me.tmodorestaurante.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.activar_atributosdeproductos)
        Me.GroupBox8.Location = New System.Drawing.Point(13, 477)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(273, 56)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Atributos de Productos"
        '
        'activar_atributosdeproductos
        '
        Me.activar_atributosdeproductos.AutoSize = True
        Me.activar_atributosdeproductos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.activar_atributosdeproductos.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.activar_atributosdeproductos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.activar_atributosdeproductos.Location = New System.Drawing.Point(18, 25)
        Me.activar_atributosdeproductos.Name = "activar_atributosdeproductos"
        Me.activar_atributosdeproductos.Size = New System.Drawing.Size(64, 17)
        Me.activar_atributosdeproductos.TabIndex = 0
        Me.activar_atributosdeproductos.Text = "Activarlo"
        Me.activar_atributosdeproductos.UseVisualStyleBackColor = True
        '
        'DteproDataSet
        '
        Me.DteproDataSet.DataSetName = "dteproDataSet"
        Me.DteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'badministradordesucursales
        '
        Me.badministradordesucursales.Image = My.Resources.Resources.vendedores50
        Me.badministradordesucursales.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.badministradordesucursales.Location = New System.Drawing.Point(292, 436)
        Me.badministradordesucursales.Name = "badministradordesucursales"
        Me.badministradordesucursales.Size = New System.Drawing.Size(272, 52)
        Me.badministradordesucursales.TabIndex = 3
        Me.badministradordesucursales.Text = "Administrador" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Sucursales"
        Me.badministradordesucursales.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.badministradordesucursales.UseVisualStyleBackColor = True
        '
        'f_configuracion_facturacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(595, 580)
        Me.Controls.Add(Me.badministradordesucursales)
        Me.Controls.Add(Me.bguardarcambios)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f_configuracion_facturacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuraciones Generales"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.DteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tdespuesdeponercodigo As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bguardarcambios As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents timprimircotizacionesconimagenes As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tticketrapido As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents tactualizarexistencias As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents tprintcode As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents tcostopromedio As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents tmodorestaurante As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents activar_atributosdeproductos As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tpropina As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents bimprimirticketalemitirdte As System.Windows.Forms.CheckBox
    Friend WithEvents badministradordesucursales As System.Windows.Forms.Button
End Class
