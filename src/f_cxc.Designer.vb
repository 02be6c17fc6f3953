<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_cxc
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.datosgeneralesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dteproDataSet = New DTE_Pro.dteproDataSet()
        Me.documentosemitidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.datosgeneralesTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter()
        Me.documentosemitidosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.documentosemitidosTableAdapter()
        Me.abonosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.abonosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.abonosTableAdapter()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.documentosemitidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.abonosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "datosgenerales"
        ReportDataSource1.Value = Me.datosgeneralesBindingSource
        ReportDataSource2.Name = "documentosemitidos"
        ReportDataSource2.Value = Me.documentosemitidosBindingSource
        ReportDataSource3.Name = "abonos"
        ReportDataSource3.Value = Me.abonosBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DTE_Pro.r_cxc.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(822, 550)
        Me.ReportViewer1.TabIndex = 0
        '
        'datosgeneralesBindingSource
        '
        Me.datosgeneralesBindingSource.DataMember = "datosgenerales"
        Me.datosgeneralesBindingSource.DataSource = Me.dteproDataSet
        '
        'dteproDataSet
        '
        Me.dteproDataSet.DataSetName = "dteproDataSet"
        Me.dteproDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'documentosemitidosBindingSource
        '
        Me.documentosemitidosBindingSource.DataMember = "documentosemitidos"
        Me.documentosemitidosBindingSource.DataSource = Me.dteproDataSet
        '
        'datosgeneralesTableAdapter
        '
        Me.datosgeneralesTableAdapter.ClearBeforeFill = True
        '
        'documentosemitidosTableAdapter
        '
        Me.documentosemitidosTableAdapter.ClearBeforeFill = True
        '
        'abonosBindingSource
        '
        Me.abonosBindingSource.DataMember = "abonos"
        Me.abonosBindingSource.DataSource = Me.dteproDataSet
        '
        'abonosTableAdapter
        '
        Me.abonosTableAdapter.ClearBeforeFill = True
        '
        'f_cxc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 550)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "f_cxc"
        Me.Text = "f_cxc"
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.documentosemitidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.abonosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents datosgeneralesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents documentosemitidosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents datosgeneralesTableAdapter As DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter
    Friend WithEvents documentosemitidosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.documentosemitidosTableAdapter
    Friend WithEvents abonosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents abonosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.abonosTableAdapter
End Class
