<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_admindte_editjson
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
        Me.txtJson = New System.Windows.Forms.RichTextBox()
        Me.tmValidate = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblEstado = New DevComponents.DotNetBar.LabelX()
        Me.tvPreview = New System.Windows.Forms.TreeView()
        Me.bformatear = New System.Windows.Forms.Button()
        Me.bguardar = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtJson
        '
        Me.txtJson.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtJson.Font = New System.Drawing.Font("Microsoft Tai Le", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJson.ForeColor = System.Drawing.Color.Black
        Me.txtJson.Location = New System.Drawing.Point(12, 111)
        Me.txtJson.Name = "txtJson"
        Me.txtJson.Size = New System.Drawing.Size(643, 403)
        Me.txtJson.TabIndex = 0
        Me.txtJson.Text = ""
        '
        'tmValidate
        '
        Me.tmValidate.Interval = 500
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'lblEstado
        '
        Me.lblEstado.BackgroundStyle.Class = ""
        Me.lblEstado.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblEstado.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEstado.Location = New System.Drawing.Point(0, 0)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(976, 23)
        Me.lblEstado.TabIndex = 1
        Me.lblEstado.Text = "LabelX1"
        '
        'tvPreview
        '
        Me.tvPreview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tvPreview.Location = New System.Drawing.Point(661, 111)
        Me.tvPreview.Name = "tvPreview"
        Me.tvPreview.Size = New System.Drawing.Size(303, 403)
        Me.tvPreview.TabIndex = 2
        '
        'bformatear
        '
        Me.bformatear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bformatear.Image = Global.DTE_Pro.My.Resources.Resources.json_25
        Me.bformatear.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bformatear.Location = New System.Drawing.Point(12, 8)
        Me.bformatear.Name = "bformatear"
        Me.bformatear.Size = New System.Drawing.Size(165, 59)
        Me.bformatear.TabIndex = 53
        Me.bformatear.Text = "Revisar"
        Me.bformatear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bformatear.UseVisualStyleBackColor = True
        '
        'bguardar
        '
        Me.bguardar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bguardar.Image = Global.DTE_Pro.My.Resources.Resources.json_25
        Me.bguardar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bguardar.Location = New System.Drawing.Point(183, 8)
        Me.bguardar.Name = "bguardar"
        Me.bguardar.Size = New System.Drawing.Size(165, 59)
        Me.bguardar.TabIndex = 53
        Me.bguardar.Text = "Guardar"
        Me.bguardar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bguardar.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = Global.DTE_Pro.My.Resources.Resources.json_25
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(720, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(165, 59)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "bRevertir"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.bformatear)
        Me.Panel1.Controls.Add(Me.bguardar)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(976, 82)
        Me.Panel1.TabIndex = 54
        '
        'f_admindte_editjson
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(976, 526)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tvPreview)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.txtJson)
        Me.Name = "f_admindte_editjson"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_admindte_editjson"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtJson As System.Windows.Forms.RichTextBox
    Friend WithEvents tmValidate As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblEstado As DevComponents.DotNetBar.LabelX
    Friend WithEvents tvPreview As System.Windows.Forms.TreeView
    Friend WithEvents bformatear As System.Windows.Forms.Button
    Friend WithEvents bguardar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
