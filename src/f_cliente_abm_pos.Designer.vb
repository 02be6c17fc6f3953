<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_cliente_abm_pos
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tnombre = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tdui = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tnit = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ttelefono = New System.Windows.Forms.TextBox()
        Me.bguardar = New System.Windows.Forms.Button()
        Me.bcancelar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.Text = "NOMBRE"
        '
        'tnombre
        '
        Me.tnombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tnombre.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.tnombre.Location = New System.Drawing.Point(125, 17)
        Me.tnombre.Name = "tnombre"
        Me.tnombre.Size = New System.Drawing.Size(330, 27)
        Me.tnombre.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.Text = "DUI"
        '
        'tdui
        '
        Me.tdui.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.tdui.Location = New System.Drawing.Point(125, 57)
        Me.tdui.Name = "tdui"
        Me.tdui.Size = New System.Drawing.Size(200, 27)
        Me.tdui.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.Text = "NIT"
        '
        'tnit
        '
        Me.tnit.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.tnit.Location = New System.Drawing.Point(125, 97)
        Me.tnit.Name = "tnit"
        Me.tnit.Size = New System.Drawing.Size(200, 27)
        Me.tnit.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 140)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.Text = "TELEFONO"
        '
        'ttelefono
        '
        Me.ttelefono.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.ttelefono.Location = New System.Drawing.Point(125, 137)
        Me.ttelefono.Name = "ttelefono"
        Me.ttelefono.Size = New System.Drawing.Size(200, 27)
        Me.ttelefono.TabIndex = 3
        '
        'bguardar
        '
        Me.bguardar.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.bguardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bguardar.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bguardar.ForeColor = System.Drawing.Color.White
        Me.bguardar.Location = New System.Drawing.Point(125, 185)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(150, 38)
        Me.bguardar.TabIndex = 4
        Me.bguardar.Text = "GUARDAR"
        Me.bguardar.UseVisualStyleBackColor = False
        '
        'bcancelar
        '
        Me.bcancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.bcancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bcancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bcancelar.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bcancelar.ForeColor = System.Drawing.Color.White
        Me.bcancelar.Location = New System.Drawing.Point(305, 185)
        Me.bcancelar.Name = "bcancelar"
        Me.bcancelar.Size = New System.Drawing.Size(150, 38)
        Me.bcancelar.TabIndex = 5
        Me.bcancelar.Text = "CANCELAR"
        Me.bcancelar.UseVisualStyleBackColor = False
        '
        'f_cliente_abm_pos
        '
        Me.AcceptButton = Me.bguardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.CancelButton = Me.bcancelar
        Me.ClientSize = New System.Drawing.Size(480, 245)
        Me.Controls.Add(Me.bcancelar)
        Me.Controls.Add(Me.bguardar)
        Me.Controls.Add(Me.ttelefono)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tnit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tdui)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tnombre)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f_cliente_abm_pos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cliente"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tnombre As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tdui As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tnit As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ttelefono As System.Windows.Forms.TextBox
    Friend WithEvents bguardar As System.Windows.Forms.Button
    Friend WithEvents bcancelar As System.Windows.Forms.Button
End Class
