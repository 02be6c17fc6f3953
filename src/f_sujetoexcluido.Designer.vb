<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_sujetoexcluido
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dteproDataSet = New DTE_Pro.dteproDataSet()
        Me.datosgeneralesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.datosgeneralesTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter()
        Me.documentosemitidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.documentosemitidosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.documentosemitidosTableAdapter()
        Me.kardexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.kardexTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.kardexTableAdapter()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tcorreo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.bactualizar = New System.Windows.Forms.Button()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.treferencia = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.benviarporcorreo = New System.Windows.Forms.Button()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.documentosemitidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kardexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "datosgenerales"
        ReportDataSource1.Value = Me.datosgeneralesBindingSource
        ReportDataSource2.Name = "documentosemitidos"
        ReportDataSource2.Value = Me.documentosemitidosBindingSource
        ReportDataSource3.Name = "kardex"
        ReportDataSource3.Value = Me.kardexBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DTE_Pro.r_sujetoexcluido.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(684, 619)
        Me.ReportViewer1.TabIndex = 0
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
        'datosgeneralesTableAdapter
        '
        Me.datosgeneralesTableAdapter.ClearBeforeFill = True
        '
        'documentosemitidosBindingSource
        '
        Me.documentosemitidosBindingSource.DataMember = "documentosemitidos"
        Me.documentosemitidosBindingSource.DataSource = Me.dteproDataSet
        '
        'documentosemitidosTableAdapter
        '
        Me.documentosemitidosTableAdapter.ClearBeforeFill = True
        '
        'kardexBindingSource
        '
        Me.kardexBindingSource.DataMember = "kardex"
        Me.kardexBindingSource.DataSource = Me.dteproDataSet
        '
        'kardexTableAdapter
        '
        Me.kardexTableAdapter.ClearBeforeFill = True
        '
        'LabelX1
        '
        Me.LabelX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX1.BackgroundStyle.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(368, 113)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(55, 19)
        Me.LabelX1.TabIndex = 9
        Me.LabelX1.Text = "Correo :"
        '
        'tcorreo
        '
        Me.tcorreo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.tcorreo.Border.BackColor = System.Drawing.SystemColors.Control
        Me.tcorreo.Border.Class = "RibbonGalleryContainer"
        Me.tcorreo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tcorreo.Border.PaddingLeft = 75
        Me.tcorreo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcorreo.Location = New System.Drawing.Point(361, 110)
        Me.tcorreo.Name = "tcorreo"
        Me.tcorreo.Size = New System.Drawing.Size(311, 26)
        Me.tcorreo.TabIndex = 13
        '
        'bactualizar
        '
        Me.bactualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bactualizar.FlatAppearance.BorderSize = 0
        Me.bactualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bactualizar.Image = My.Resources.Resources.actualizar25
        Me.bactualizar.Location = New System.Drawing.Point(645, 142)
        Me.bactualizar.Name = "bactualizar"
        Me.bactualizar.Size = New System.Drawing.Size(20, 22)
        Me.bactualizar.TabIndex = 12
        Me.bactualizar.UseVisualStyleBackColor = True
        '
        'LabelX2
        '
        Me.LabelX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX2.BackgroundStyle.BackColor = System.Drawing.SystemColors.Control
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(368, 144)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(69, 19)
        Me.LabelX2.TabIndex = 11
        Me.LabelX2.Text = "Referencia :"
        '
        'treferencia
        '
        Me.treferencia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.treferencia.Border.BackColor = System.Drawing.SystemColors.Control
        Me.treferencia.Border.Class = "RibbonGalleryContainer"
        Me.treferencia.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.treferencia.Border.PaddingLeft = 75
        Me.treferencia.Border.PaddingRight = 35
        Me.treferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.treferencia.Location = New System.Drawing.Point(361, 141)
        Me.treferencia.Name = "treferencia"
        Me.treferencia.Size = New System.Drawing.Size(311, 26)
        Me.treferencia.TabIndex = 10
        '
        'benviarporcorreo
        '
        Me.benviarporcorreo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.benviarporcorreo.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.benviarporcorreo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.benviarporcorreo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.benviarporcorreo.ForeColor = System.Drawing.Color.White
        Me.benviarporcorreo.Image = My.Resources.Resources.enviarporcorreo100
        Me.benviarporcorreo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.benviarporcorreo.Location = New System.Drawing.Point(361, 33)
        Me.benviarporcorreo.Name = "benviarporcorreo"
        Me.benviarporcorreo.Size = New System.Drawing.Size(311, 74)
        Me.benviarporcorreo.TabIndex = 8
        Me.benviarporcorreo.Text = "Enviar a Correo"
        Me.benviarporcorreo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.benviarporcorreo.UseVisualStyleBackColor = False
        '
        'f_sujetoexcluido
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 619)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.tcorreo)
        Me.Controls.Add(Me.bactualizar)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.treferencia)
        Me.Controls.Add(Me.benviarporcorreo)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "f_sujetoexcluido"
        Me.Text = "f_sujetoexcluido"
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.documentosemitidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kardexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents datosgeneralesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents documentosemitidosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents kardexBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents datosgeneralesTableAdapter As DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter
    Friend WithEvents documentosemitidosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.documentosemitidosTableAdapter
    Friend WithEvents kardexTableAdapter As DTE_Pro.dteproDataSetTableAdapters.kardexTableAdapter
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tcorreo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bactualizar As System.Windows.Forms.Button
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents treferencia As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents benviarporcorreo As System.Windows.Forms.Button
End Class
