<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_rinventarios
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dteproDataSet = New DTE_Pro.dteproDataSet()
        Me.datosgeneralesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.datosgeneralesTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter()
        Me.productosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.productosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.productosTableAdapter()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.productosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "datosgenerales"
        ReportDataSource1.Value = Me.datosgeneralesBindingSource
        ReportDataSource2.Name = "productos"
        ReportDataSource2.Value = Me.productosBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DTE_Pro.rinventarios.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(850, 507)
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
        'productosBindingSource
        '
        Me.productosBindingSource.DataMember = "productos"
        Me.productosBindingSource.DataSource = Me.dteproDataSet
        '
        'productosTableAdapter
        '
        Me.productosTableAdapter.ClearBeforeFill = True
        '
        'f_rinventarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 507)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "f_rinventarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_rinventarios"
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.productosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents datosgeneralesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents productosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents datosgeneralesTableAdapter As DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter
    Friend WithEvents productosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.productosTableAdapter
End Class
