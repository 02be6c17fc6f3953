<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_rkardex1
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
        Me.dskardexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dteproDataSet = New DTE_Pro.dteproDataSet()
        Me.datosgeneralesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.kardexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.r_costopromedio = New System.Windows.Forms.RadioButton()
        Me.r_costoxcompra = New System.Windows.Forms.RadioButton()
        Me.tincluirdatosnegativos = New System.Windows.Forms.CheckBox()
        Me.btnGenerar = New System.Windows.Forms.Button()
        Me.thasta = New System.Windows.Forms.DateTimePicker()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.datosgeneralesTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter()
        Me.kardexTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.kardexTableAdapter()
        Me.tcodigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        CType(Me.dskardexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kardexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dskardexBindingSource
        '
        Me.dskardexBindingSource.DataMember = "dskardex"
        Me.dskardexBindingSource.DataSource = Me.dteproDataSet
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
        'kardexBindingSource
        '
        Me.kardexBindingSource.DataMember = "kardex"
        Me.kardexBindingSource.DataSource = Me.dteproDataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dskardex"
        ReportDataSource1.Value = Me.dskardexBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DTE_Pro.r_dskardex.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(179, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(760, 450)
        Me.ReportViewer1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.r_costopromedio)
        Me.GroupBox1.Controls.Add(Me.r_costoxcompra)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 82)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(137, 80)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Costos"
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
        'r_costoxcompra
        '
        Me.r_costoxcompra.AutoSize = True
        Me.r_costoxcompra.Location = New System.Drawing.Point(11, 30)
        Me.r_costoxcompra.Name = "r_costoxcompra"
        Me.r_costoxcompra.Size = New System.Drawing.Size(104, 17)
        Me.r_costoxcompra.TabIndex = 0
        Me.r_costoxcompra.TabStop = True
        Me.r_costoxcompra.Text = "Costos x Compra"
        Me.r_costoxcompra.UseVisualStyleBackColor = True
        '
        'tincluirdatosnegativos
        '
        Me.tincluirdatosnegativos.AutoSize = True
        Me.tincluirdatosnegativos.BackColor = System.Drawing.SystemColors.Control
        Me.tincluirdatosnegativos.Location = New System.Drawing.Point(12, 59)
        Me.tincluirdatosnegativos.Name = "tincluirdatosnegativos"
        Me.tincluirdatosnegativos.Size = New System.Drawing.Size(99, 17)
        Me.tincluirdatosnegativos.TabIndex = 11
        Me.tincluirdatosnegativos.Text = "Incluir saldos (-)"
        Me.tincluirdatosnegativos.UseVisualStyleBackColor = False
        Me.tincluirdatosnegativos.Visible = False
        '
        'btnGenerar
        '
        Me.btnGenerar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerar.Image = Global.DTE_Pro.My.Resources.Resources.actualizar25
        Me.btnGenerar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGenerar.Location = New System.Drawing.Point(12, 202)
        Me.btnGenerar.Name = "btnGenerar"
        Me.btnGenerar.Size = New System.Drawing.Size(137, 52)
        Me.btnGenerar.TabIndex = 8
        Me.btnGenerar.Text = "Generar"
        Me.btnGenerar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGenerar.UseVisualStyleBackColor = True
        '
        'thasta
        '
        Me.thasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.thasta.Location = New System.Drawing.Point(12, 33)
        Me.thasta.Name = "thasta"
        Me.thasta.Size = New System.Drawing.Size(109, 20)
        Me.thasta.TabIndex = 9
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(53, 15)
        Me.LabelX1.TabIndex = 10
        Me.LabelX1.Text = "Hasta el : "
        '
        'datosgeneralesTableAdapter
        '
        Me.datosgeneralesTableAdapter.ClearBeforeFill = True
        '
        'kardexTableAdapter
        '
        Me.kardexTableAdapter.ClearBeforeFill = True
        '
        'tcodigo
        '
        '
        '
        '
        Me.tcodigo.Border.Class = "TextBoxBorder"
        Me.tcodigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcodigo.Font = New System.Drawing.Font("Microsoft PhagsPa", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcodigo.Location = New System.Drawing.Point(12, 168)
        Me.tcodigo.Name = "tcodigo"
        Me.tcodigo.Size = New System.Drawing.Size(137, 28)
        Me.tcodigo.TabIndex = 13
        Me.tcodigo.Tag = "x Codigo"
        Me.tcodigo.WatermarkText = "X Codigo"
        '
        'f_rkardex1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(939, 450)
        Me.Controls.Add(Me.tcodigo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tincluirdatosnegativos)
        Me.Controls.Add(Me.btnGenerar)
        Me.Controls.Add(Me.thasta)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "f_rkardex1"
        Me.Text = "f_rkardex1"
        CType(Me.dskardexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kardexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents datosgeneralesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents kardexBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents datosgeneralesTableAdapter As DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter
    Friend WithEvents kardexTableAdapter As DTE_Pro.dteproDataSetTableAdapters.kardexTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents r_costopromedio As System.Windows.Forms.RadioButton
    Friend WithEvents r_costoxcompra As System.Windows.Forms.RadioButton
    Friend WithEvents tincluirdatosnegativos As System.Windows.Forms.CheckBox
    Friend WithEvents btnGenerar As System.Windows.Forms.Button
    Friend WithEvents thasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcodigo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents dskardexBindingSource As System.Windows.Forms.BindingSource
End Class
