<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_rabonos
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dteproDataSet = New DTE_Pro.dteproDataSet()
        Me.datosgeneralesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.datosgeneralesTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter()
        Me.abonosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.abonosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.abonosTableAdapter()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.abonosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "datosgenerales"
        ReportDataSource1.Value = Me.datosgeneralesBindingSource
        ReportDataSource2.Name = "abonos"
        ReportDataSource2.Value = Me.abonosBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DTE_Pro.r_abonos.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(785, 494)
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
        'abonosBindingSource
        '
        Me.abonosBindingSource.DataMember = "abonos"
        Me.abonosBindingSource.DataSource = Me.dteproDataSet
        '
        'abonosTableAdapter
        '
        Me.abonosTableAdapter.ClearBeforeFill = True
        '
        'f_rabonos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 494)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "f_rabonos"
        Me.Text = "f_rabonos"
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.abonosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents datosgeneralesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents abonosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents datosgeneralesTableAdapter As DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter
    Friend WithEvents abonosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.abonosTableAdapter
End Class
