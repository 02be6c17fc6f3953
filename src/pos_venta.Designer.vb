<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pos_venta
    Inherits emisordte

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.bcliente = New System.Windows.Forms.Button()
        Me.bbuscar = New System.Windows.Forms.Button()
        Me.dproductos = New System.Windows.Forms.DataGridView()
        CType(Me.dproductos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bcliente
        '
        Me.bcliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.bcliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bcliente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.bcliente.ForeColor = System.Drawing.Color.White
        Me.bcliente.Location = New System.Drawing.Point(510, 78)
        Me.bcliente.Name = "bcliente"
        Me.bcliente.Size = New System.Drawing.Size(265, 28)
        Me.bcliente.TabIndex = 40
        Me.bcliente.Text = "Cliente [F3]"
        Me.bcliente.UseVisualStyleBackColor = False
        '
        'bbuscar
        '
        Me.bbuscar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bbuscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbuscar.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bbuscar.ForeColor = System.Drawing.Color.White
        Me.bbuscar.Location = New System.Drawing.Point(418, 204)
        Me.bbuscar.Name = "bbuscar"
        Me.bbuscar.Size = New System.Drawing.Size(150, 32)
        Me.bbuscar.TabIndex = 41
        Me.bbuscar.Text = "Buscar [F2]"
        Me.bbuscar.UseVisualStyleBackColor = False
        '
        'dproductos
        '
        Me.dproductos.AllowUserToAddRows = False
        Me.dproductos.AllowUserToDeleteRows = False
        Me.dproductos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dproductos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dproductos.BackgroundColor = System.Drawing.Color.LightYellow
        Me.dproductos.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.dproductos.Location = New System.Drawing.Point(12, 244)
        Me.dproductos.MultiSelect = False
        Me.dproductos.Name = "dproductos"
        Me.dproductos.ReadOnly = True
        Me.dproductos.RowHeadersVisible = False
        Me.dproductos.RowTemplate.Height = 32
        Me.dproductos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dproductos.Size = New System.Drawing.Size(1156, 340)
        Me.dproductos.TabIndex = 42
        Me.dproductos.Visible = False
        '
        'pos_venta
        '
        Me.gcliente.Controls.Add(Me.bcliente)
        Me.Controls.Add(Me.dproductos)
        Me.Controls.Add(Me.bbuscar)
        Me.Name = "pos_venta"
        Me.Text = "POS Venta"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dproductos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bcliente As System.Windows.Forms.Button
    Friend WithEvents bbuscar As System.Windows.Forms.Button
    Friend WithEvents dproductos As System.Windows.Forms.DataGridView
End Class
