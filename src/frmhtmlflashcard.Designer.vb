<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmhtmlflashcard
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtflashcard As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtflashcard = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtflashcard
        '
        Me.txtflashcard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtflashcard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtflashcard.Multiline = True
        Me.txtflashcard.Name = "txtflashcard"
        Me.txtflashcard.ReadOnly = True
        Me.txtflashcard.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtflashcard.TabIndex = 0
        '
        'frmhtmlflashcard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 300)
        Me.Controls.Add(Me.txtflashcard)
        Me.Name = "frmhtmlflashcard"
        Me.Text = "Flashcard"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
