<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.label_Title = New System.Windows.Forms.Label()
        Me.label_Copyright = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'label_Title
        '
        Me.label_Title.AutoSize = True
        Me.label_Title.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_Title.Location = New System.Drawing.Point(12, 15)
        Me.label_Title.Name = "label_Title"
        Me.label_Title.TabIndex = 0
        Me.label_Title.Text = "Any File Remover 10.0"
        '
        'label_Copyright
        '
        Me.label_Copyright.AutoSize = True
        Me.label_Copyright.Location = New System.Drawing.Point(12, 50)
        Me.label_Copyright.Name = "label_Copyright"
        Me.label_Copyright.TabIndex = 1
        Me.label_Copyright.Text = "Copyright © 2007-2011 GALDADEX. All Rights Resreved."
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(272, 85)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(87, 32)
        Me.OKButton.TabIndex = 2
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'About
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(371, 129)
        Me.Controls.Add(Me.label_Title)
        Me.Controls.Add(Me.label_Copyright)
        Me.Controls.Add(Me.OKButton)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents label_Title As System.Windows.Forms.Label
    Private WithEvents label_Copyright As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button

End Class
