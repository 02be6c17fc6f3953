<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_ticketfactura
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
        Me.documentosemitidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dteproDataSet = New DTE_Pro.dteproDataSet()
        Me.datosgeneralesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.kardexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer_ticket = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.documentosemitidosTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.documentosemitidosTableAdapter()
        Me.datosgeneralesTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter()
        Me.kardexTableAdapter = New DTE_Pro.dteproDataSetTableAdapters.kardexTableAdapter()
        Me.bimprimir = New System.Windows.Forms.Button()
        CType(Me.documentosemitidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kardexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'documentosemitidosBindingSource
        '
        Me.documentosemitidosBindingSource.DataMember = "documentosemitidos"
        Me.documentosemitidosBindingSource.DataSource = Me.dteproDataSet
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
        'ReportViewer_ticket
        '
        Me.ReportViewer_ticket.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "documentosemitidos"
        ReportDataSource1.Value = Me.documentosemitidosBindingSource
        ReportDataSource2.Name = "datosgenerales"
        ReportDataSource2.Value = Me.datosgeneralesBindingSource
        ReportDataSource3.Name = "kardex"
        ReportDataSource3.Value = Me.kardexBindingSource
        Me.ReportViewer_ticket.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer_ticket.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer_ticket.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer_ticket.LocalReport.ReportEmbeddedResource = "DTE_Pro.t_ticket.rdlc"
        Me.ReportViewer_ticket.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer_ticket.Name = "ReportViewer_ticket"
        Me.ReportViewer_ticket.Size = New System.Drawing.Size(430, 521)
        Me.ReportViewer_ticket.TabIndex = 0
        '
        'documentosemitidosTableAdapter
        '
        Me.documentosemitidosTableAdapter.ClearBeforeFill = True
        '
        'datosgeneralesTableAdapter
        '
        Me.datosgeneralesTableAdapter.ClearBeforeFill = True
        '
        'kardexTableAdapter
        '
        Me.kardexTableAdapter.ClearBeforeFill = True
        '
        'bimprimir
        '
        Me.bimprimir.BackColor = System.Drawing.Color.SkyBlue
        Me.bimprimir.Dock = System.Windows.Forms.DockStyle.Right
        Me.bimprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bimprimir.ForeColor = System.Drawing.Color.White
        Me.bimprimir.Image = My.Resources.Resources.impresora50
        Me.bimprimir.Location = New System.Drawing.Point(355, 0)
        Me.bimprimir.Name = "bimprimir"
        Me.bimprimir.Size = New System.Drawing.Size(75, 521)
        Me.bimprimir.TabIndex = 1
        Me.bimprimir.TabStop = False
        Me.bimprimir.UseVisualStyleBackColor = False
        '
        'f_ticketfactura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 521)
        Me.Controls.Add(Me.bimprimir)
        Me.Controls.Add(Me.ReportViewer_ticket)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f_ticketfactura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_ticketfactura"
        Me.TopMost = True
        CType(Me.documentosemitidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteproDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datosgeneralesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kardexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer_ticket As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents documentosemitidosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dteproDataSet As DTE_Pro.dteproDataSet
    Friend WithEvents datosgeneralesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents kardexBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents documentosemitidosTableAdapter As DTE_Pro.dteproDataSetTableAdapters.documentosemitidosTableAdapter
    Friend WithEvents datosgeneralesTableAdapter As DTE_Pro.dteproDataSetTableAdapters.datosgeneralesTableAdapter
    Friend WithEvents kardexTableAdapter As DTE_Pro.dteproDataSetTableAdapters.kardexTableAdapter
    Friend WithEvents bimprimir As System.Windows.Forms.Button
End Class
