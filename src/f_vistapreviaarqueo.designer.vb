<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_vistapreviaarqueo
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
        Me.ppcTicket = New System.Windows.Forms.PrintPreviewControl()
        Me.bVistaPrevia = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ppcTicket
        '
        Me.ppcTicket.Dock = System.Windows.Forms.DockStyle.Left
        Me.ppcTicket.Location = New System.Drawing.Point(0, 0)
        Me.ppcTicket.Name = "ppcTicket"
        Me.ppcTicket.Size = New System.Drawing.Size(450, 761)
        Me.ppcTicket.TabIndex = 0
        '
        'bVistaPrevia
        '
        Me.bVistaPrevia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bVistaPrevia.Image = My.Resources.Resources.impresora50
        Me.bVistaPrevia.Location = New System.Drawing.Point(456, 12)
        Me.bVistaPrevia.Name = "bVistaPrevia"
        Me.bVistaPrevia.Size = New System.Drawing.Size(113, 83)
        Me.bVistaPrevia.TabIndex = 1
        Me.bVistaPrevia.UseVisualStyleBackColor = True
        '
        'f_vistapreviaarqueo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 761)
        Me.Controls.Add(Me.bVistaPrevia)
        Me.Controls.Add(Me.ppcTicket)
        Me.Name = "f_vistapreviaarqueo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f_vistapreviaarqueo"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ppcTicket As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents bVistaPrevia As System.Windows.Forms.Button
End Class
