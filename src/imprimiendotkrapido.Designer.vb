<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class imprimiendotkrapido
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
        Me.ddocumentosemitidos = New System.Windows.Forms.DataGridView()
        Me.dkardex = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.ddocumentosemitidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dkardex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ddocumentosemitidos
        '
        Me.ddocumentosemitidos.AllowUserToAddRows = False
        Me.ddocumentosemitidos.AllowUserToDeleteRows = False
        Me.ddocumentosemitidos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ddocumentosemitidos.Location = New System.Drawing.Point(12, 191)
        Me.ddocumentosemitidos.Name = "ddocumentosemitidos"
        Me.ddocumentosemitidos.ReadOnly = True
        Me.ddocumentosemitidos.Size = New System.Drawing.Size(240, 150)
        Me.ddocumentosemitidos.TabIndex = 0
        '
        'dkardex
        '
        Me.dkardex.AllowUserToAddRows = False
        Me.dkardex.AllowUserToDeleteRows = False
        Me.dkardex.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dkardex.Location = New System.Drawing.Point(258, 191)
        Me.dkardex.Name = "dkardex"
        Me.dkardex.ReadOnly = True
        Me.dkardex.Size = New System.Drawing.Size(240, 150)
        Me.dkardex.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(287, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'imprimiendotkrapido
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 0)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dkardex)
        Me.Controls.Add(Me.ddocumentosemitidos)
        Me.Name = "imprimiendotkrapido"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "imprimiendotkrapido"
        Me.TopMost = True
        CType(Me.ddocumentosemitidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dkardex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddocumentosemitidos As System.Windows.Forms.DataGridView
    Friend WithEvents dkardex As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
