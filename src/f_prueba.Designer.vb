<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_prueba
    Inherits DevComponents.DotNetBar.Metro.MetroForm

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
        Me.bimportar = New System.Windows.Forms.Button()
        Me.ddatos = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bagregar = New System.Windows.Forms.Button()
        Me.tcodigo = New System.Windows.Forms.TextBox()
        Me.bimportarbloc = New System.Windows.Forms.Button()
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bimportar
        '
        Me.bimportar.Location = New System.Drawing.Point(12, 12)
        Me.bimportar.Name = "bimportar"
        Me.bimportar.Size = New System.Drawing.Size(75, 23)
        Me.bimportar.TabIndex = 0
        Me.bimportar.Text = "Importar"
        Me.bimportar.UseVisualStyleBackColor = True
        '
        'ddatos
        '
        Me.ddatos.AllowUserToAddRows = False
        Me.ddatos.AllowUserToDeleteRows = False
        Me.ddatos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ddatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.ddatos.Location = New System.Drawing.Point(12, 162)
        Me.ddatos.Name = "ddatos"
        Me.ddatos.ReadOnly = True
        Me.ddatos.Size = New System.Drawing.Size(505, 293)
        Me.ddatos.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'bagregar
        '
        Me.bagregar.Location = New System.Drawing.Point(12, 64)
        Me.bagregar.Name = "bagregar"
        Me.bagregar.Size = New System.Drawing.Size(75, 23)
        Me.bagregar.TabIndex = 2
        Me.bagregar.Text = "Button1"
        Me.bagregar.UseVisualStyleBackColor = True
        '
        'tcodigo
        '
        Me.tcodigo.Location = New System.Drawing.Point(12, 93)
        Me.tcodigo.Name = "tcodigo"
        Me.tcodigo.Size = New System.Drawing.Size(100, 22)
        Me.tcodigo.TabIndex = 3
        '
        'bimportarbloc
        '
        Me.bimportarbloc.Location = New System.Drawing.Point(93, 64)
        Me.bimportarbloc.Name = "bimportarbloc"
        Me.bimportarbloc.Size = New System.Drawing.Size(101, 23)
        Me.bimportarbloc.TabIndex = 2
        Me.bimportarbloc.Text = "importar bloc"
        Me.bimportarbloc.UseVisualStyleBackColor = True
        '
        'f_prueba
        '
        Me.AcceptButton = Me.bagregar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 467)
        Me.Controls.Add(Me.tcodigo)
        Me.Controls.Add(Me.bimportarbloc)
        Me.Controls.Add(Me.bagregar)
        Me.Controls.Add(Me.ddatos)
        Me.Controls.Add(Me.bimportar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "f_prueba"
        Me.Text = "MetroForm"
        CType(Me.ddatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bimportar As System.Windows.Forms.Button
    Friend WithEvents ddatos As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bagregar As System.Windows.Forms.Button
    Friend WithEvents tcodigo As System.Windows.Forms.TextBox
    Friend WithEvents bimportarbloc As System.Windows.Forms.Button
End Class
