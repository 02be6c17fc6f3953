<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_rinventariosal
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dsInventarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dteproDataSet = New DTE_Pro.dteproDataSet()
        Me.datosgeneralesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ddatos2 = New System.Windows.Forms.DataGridView()
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalentradas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalsalidas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.existencias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.costopm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.costototal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.productosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.kardexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.productosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.productosTableAdapter()
        Me.kardexTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.kardexTableAdapter()
        Me.thasta = New System.Windows.Forms.DateTimePicker()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.datosgeneralesTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter()
        Me.tincluirdatosnegativos = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.r_costopmy0catalogo = New System.Windows.Forms.RadioButton()
        Me.r_costopromedio = New System.Windows.Forms.RadioButton()
        Me.r_costosactuales = New System.Windows.Forms.RadioButton()
        CType(Me.dsInventarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddatos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.productosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kardexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dsInventarioBindingSource
        '
        Me.dsInventarioBindingSource.DataMember = "dsInventario"
        Me.dsInventarioBindingSource.DataSource = Me.dteproDataSet
        '
        'dteproDataSet
        '
        Me.dteproDataSet.DataSetName = "dteproDataSet"
        Me.dteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'datosgeneralesBindingSource
        '
        Me.datosgeneralesBindingSource.DataMember = "datosgenerales"
        Me.datosgeneralesBindingSource.DataSource = Me.dteproDataSet
        '
        'ddatos2
        '
        Me.ddatos2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ddatos2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ddatos2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codigo, Me.descripcion, Me.totalentradas, Me.totalsalidas, Me.existencias, Me.costopm, Me.costototal})
        Me.ddatos2.Location = New System.Drawing.Point(445, 296)
        Me.ddatos2.Name = "ddatos2"
        Me.ddatos2.Size = New System.Drawing.Size(478, 175)
        Me.ddatos2.TabIndex = 0
        '
        'codigo
        '
        Me.codigo.HeaderText = "codigo"
        Me.codigo.Name = "codigo"
        '
        'descripcion
        '
        Me.descripcion.HeaderText = "descripcion"
        Me.descripcion.Name = "descripcion"
        '
        'totalentradas
        '
        Me.totalentradas.HeaderText = "totalentradas"
        Me.totalentradas.Name = "totalentradas"
        '
        'totalsalidas
        '
        Me.totalsalidas.HeaderText = "totalsalidas"
        Me.totalsalidas.Name = "totalsalidas"
        '
        'existencias
        '
        Me.existencias.HeaderText = "existencia"
        Me.existencias.Name = "existencias"
        '
        'costopm
        '
        Me.costopm.HeaderText = "costopm"
        Me.costopm.Name = "costopm"
        '
        'costototal
        '
        Me.costototal.HeaderText = "costototal"
        Me.costototal.Name = "costototal"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.actualizar25
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(12, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(167, 52)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Generar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsinventario"
        ReportDataSource1.Value = Me.dsInventarioBindingSource
        ReportDataSource2.Name = "datosgenerales"
        ReportDataSource2.Value = Me.datosgeneralesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.LocalReport.EnableHyperlinks = True
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DTE_Pro.r_inventarioalx2.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(185, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(772, 556)
        Me.ReportViewer1.TabIndex = 2
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(824, 105)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(109, 23)
        Me.btnImprimir.TabIndex = 3
        Me.btnImprimir.Text = "imprimir"
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'productosBindingSource
        '
        Me.productosBindingSource.DataMember = "productos"
        Me.productosBindingSource.DataSource = Me.dteproDataSet
        '
        'kardexBindingSource
        '
        Me.kardexBindingSource.DataMember = "kardex"
        Me.kardexBindingSource.DataSource = Me.dteproDataSet
        '
        'productosTableAdapter
        '
        Me.productosTableAdapter.ClearBeforeFill = True
        '
        'kardexTableAdapter
        '
        Me.kardexTableAdapter.ClearBeforeFill = True
        '
        'thasta
        '
        Me.thasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.thasta.Location = New System.Drawing.Point(18, 35)
        Me.thasta.Name = "thasta"
        Me.thasta.Size = New System.Drawing.Size(109, 20)
        Me.thasta.TabIndex = 4
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(18, 14)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(53, 15)
        Me.LabelX1.TabIndex = 5
        Me.LabelX1.Text = "Hasta el : "
        '
        'datosgeneralesTableAdapter
        '
        Me.datosgeneralesTableAdapter.ClearBeforeFill = True
        '
        'tincluirdatosnegativos
        '
        Me.tincluirdatosnegativos.AutoSize = True
        Me.tincluirdatosnegativos.BackColor = System.Drawing.SystemColors.Control
        Me.tincluirdatosnegativos.Location = New System.Drawing.Point(18, 61)
        Me.tincluirdatosnegativos.Name = "tincluirdatosnegativos"
        Me.tincluirdatosnegativos.Size = New System.Drawing.Size(99, 17)
        Me.tincluirdatosnegativos.TabIndex = 6
        Me.tincluirdatosnegativos.Text = "Incluir saldos (-)"
        Me.tincluirdatosnegativos.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.r_costopmy0catalogo)
        Me.GroupBox1.Controls.Add(Me.r_costopromedio)
        Me.GroupBox1.Controls.Add(Me.r_costosactuales)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(167, 137)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Costos"
        '
        'r_costopmy0catalogo
        '
        Me.r_costopmy0catalogo.AutoSize = True
        Me.r_costopmy0catalogo.Location = New System.Drawing.Point(11, 76)
        Me.r_costopmy0catalogo.Name = "r_costopmy0catalogo"
        Me.r_costopmy0catalogo.Size = New System.Drawing.Size(141, 43)
        Me.r_costopmy0catalogo.TabIndex = 0
        Me.r_costopmy0catalogo.TabStop = True
        Me.r_costopmy0catalogo.Text = "Costos Promedio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y los 0, poner los costos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del catalogo"
        Me.r_costopmy0catalogo.UseVisualStyleBackColor = True
        '
        'r_costopromedio
        '
        Me.r_costopromedio.AutoSize = True
        Me.r_costopromedio.Location = New System.Drawing.Point(11, 53)
        Me.r_costopromedio.Name = "r_costopromedio"
        Me.r_costopromedio.Size = New System.Drawing.Size(104, 17)
        Me.r_costopromedio.TabIndex = 0
        Me.r_costopromedio.TabStop = True
        Me.r_costopromedio.Text = "Costos Promedio"
        Me.r_costopromedio.UseVisualStyleBackColor = True
        '
        'r_costosactuales
        '
        Me.r_costosactuales.AutoSize = True
        Me.r_costosactuales.Location = New System.Drawing.Point(11, 30)
        Me.r_costosactuales.Name = "r_costosactuales"
        Me.r_costosactuales.Size = New System.Drawing.Size(100, 17)
        Me.r_costosactuales.TabIndex = 0
        Me.r_costosactuales.TabStop = True
        Me.r_costosactuales.Text = "Costos actuales"
        Me.r_costosactuales.UseVisualStyleBackColor = True
        '
        'f_rinventariosal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(957, 556)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tincluirdatosnegativos)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.thasta)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.ddatos2)
        Me.Name = "f_rinventariosal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "REPORTE DE INVENTARIO A X FECHA"
        CType(Me.dsInventarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddatos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.productosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kardexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents productosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents kardexBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents productosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.productosTableAdapter
    Friend WithEvents kardexTableAdapter As DTE_Pro.dteproDataSetTableAdapters.kardexTableAdapter
    Friend WithEvents ddatos2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalentradas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalsalidas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents existencias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents costopm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents costototal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents dsInventarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents thasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents datosgeneralesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents datosgeneralesTableAdapter As DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter
    Friend WithEvents tincluirdatosnegativos As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents r_costopmy0catalogo As System.Windows.Forms.RadioButton
    Friend WithEvents r_costopromedio As System.Windows.Forms.RadioButton
    Friend WithEvents r_costosactuales As System.Windows.Forms.RadioButton
End Class
