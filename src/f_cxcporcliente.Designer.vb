<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_cxcporcliente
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
        Me.datos_ticket = New System.Windows.Forms.DataGridView()
        Me.cfecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cfechacount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.creferencia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmonto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.csaldo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.datos_ticket, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'datos_ticket
        '
        Me.datos_ticket.AllowUserToAddRows = False
        Me.datos_ticket.AllowUserToDeleteRows = False
        Me.datos_ticket.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datos_ticket.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cfecha, Me.cfechacount, Me.ctipo, Me.creferencia, Me.cmonto, Me.csaldo})
        Me.datos_ticket.Dock = System.Windows.Forms.DockStyle.Left
        Me.datos_ticket.Location = New System.Drawing.Point(0, 0)
        Me.datos_ticket.Name = "datos_ticket"
        Me.datos_ticket.ReadOnly = True
        Me.datos_ticket.Size = New System.Drawing.Size(648, 518)
        Me.datos_ticket.TabIndex = 50
        '
        'cfecha
        '
        Me.cfecha.HeaderText = "FECHA"
        Me.cfecha.Name = "cfecha"
        Me.cfecha.ReadOnly = True
        '
        'cfechacount
        '
        Me.cfechacount.HeaderText = "cfechacount"
        Me.cfechacount.Name = "cfechacount"
        Me.cfechacount.ReadOnly = True
        Me.cfechacount.Visible = False
        '
        'ctipo
        '
        Me.ctipo.HeaderText = "TIPO"
        Me.ctipo.Name = "ctipo"
        Me.ctipo.ReadOnly = True
        '
        'creferencia
        '
        Me.creferencia.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.creferencia.HeaderText = "REFERENCIA"
        Me.creferencia.Name = "creferencia"
        Me.creferencia.ReadOnly = True
        '
        'cmonto
        '
        Me.cmonto.HeaderText = "MONTO"
        Me.cmonto.Name = "cmonto"
        Me.cmonto.ReadOnly = True
        '
        'csaldo
        '
        Me.csaldo.HeaderText = "SALDO"
        Me.csaldo.Name = "csaldo"
        Me.csaldo.ReadOnly = True
        '
        'f_cxcporcliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 518)
        Me.Controls.Add(Me.datos_ticket)
        Me.Name = "f_cxcporcliente"
        Me.Text = "f_cxcporcliente"
        CType(Me.datos_ticket, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents datos_ticket As System.Windows.Forms.DataGridView
    Friend WithEvents cfecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cfechacount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ctipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents creferencia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmonto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents csaldo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
