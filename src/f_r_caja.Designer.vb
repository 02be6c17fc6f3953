<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_r_caja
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
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.datosgeneralesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dteproDataSet = New DTE_Pro.dteproDataSet()
        Me.documentosemitidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gastosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cajaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.abonosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.print_frecuenciaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.datosgeneralesTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter()
        Me.documentosemitidosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.documentosemitidosTableAdapter()
        Me.gastosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.gastosTableAdapter()
        Me.cajaTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.cajaTableAdapter()
        Me.abonosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.abonosTableAdapter()
        Me.print_frecuenciaTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.print_frecuenciaTableAdapter()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.documentosemitidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gastosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.abonosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.print_frecuenciaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'gastosBindingSource
        '
        Me.gastosBindingSource.DataMember = "gastos"
        Me.gastosBindingSource.DataSource = Me.dteproDataSet
        '
        'cajaBindingSource
        '
        Me.cajaBindingSource.DataMember = "caja"
        Me.cajaBindingSource.DataSource = Me.dteproDataSet
        '
        'abonosBindingSource
        '
        Me.abonosBindingSource.DataMember = "abonos"
        Me.abonosBindingSource.DataSource = Me.dteproDataSet
        '
        'print_frecuenciaBindingSource
        '
        Me.print_frecuenciaBindingSource.DataMember = "print_frecuencia"
        Me.print_frecuenciaBindingSource.DataSource = Me.dteproDataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "datosgenerales"
        ReportDataSource1.Value = Me.datosgeneralesBindingSource
        ReportDataSource2.Name = "documentosemitidos"
        ReportDataSource2.Value = Me.documentosemitidosBindingSource
        ReportDataSource3.Name = "gastos"
        ReportDataSource3.Value = Me.gastosBindingSource
        ReportDataSource4.Name = "caja"
        ReportDataSource4.Value = Me.cajaBindingSource
        ReportDataSource5.Name = "abonos"
        ReportDataSource5.Value = Me.abonosBindingSource
        ReportDataSource6.Name = "frecuencia"
        ReportDataSource6.Value = Me.print_frecuenciaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DTE_Pro.f_caja.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(896, 473)
        Me.ReportViewer1.TabIndex = 0
        '
        'datosgeneralesTableAdapter
        '
        Me.datosgeneralesTableAdapter.ClearBeforeFill = True
        '
        'documentosemitidosTableAdapter
        '
        Me.documentosemitidosTableAdapter.ClearBeforeFill = True
        '
        'gastosTableAdapter
        '
        Me.gastosTableAdapter.ClearBeforeFill = True
        '
        'cajaTableAdapter
        '
        Me.cajaTableAdapter.ClearBeforeFill = True
        '
        'abonosTableAdapter
        '
        Me.abonosTableAdapter.ClearBeforeFill = True
        '
        'print_frecuenciaTableAdapter
        '
        Me.print_frecuenciaTableAdapter.ClearBeforeFill = True
        '
        'f_r_caja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(896, 473)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "f_r_caja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_r_caja"
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.documentosemitidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gastosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.abonosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.print_frecuenciaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents datosgeneralesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents documentosemitidosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gastosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cajaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents datosgeneralesTableAdapter As DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter
    Friend WithEvents documentosemitidosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.documentosemitidosTableAdapter
    Friend WithEvents gastosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.gastosTableAdapter
    Friend WithEvents cajaTableAdapter As DTE_Pro.dteproDataSetTableAdapters.cajaTableAdapter
    Friend WithEvents abonosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents abonosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.abonosTableAdapter
    Friend WithEvents print_frecuenciaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents print_frecuenciaTableAdapter As DTE_Pro.dteproDataSetTableAdapters.print_frecuenciaTableAdapter
End Class
