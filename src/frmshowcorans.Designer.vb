<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmshowcorans
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblcorans As System.Windows.Forms.Label
    Friend WithEvents txtcorans As System.Windows.Forms.TextBox
    Friend WithEvents lbluserans As System.Windows.Forms.Label
    Friend WithEvents txtuserans As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblcorans = New System.Windows.Forms.Label()
        Me.txtcorans = New System.Windows.Forms.TextBox()
        Me.lbluserans = New System.Windows.Forms.Label()
        Me.txtuserans = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblcorans
        '
        Me.lblcorans.AutoSize = True
        Me.lblcorans.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcorans.Location = New System.Drawing.Point(12, 9)
        Me.lblcorans.Name = "lblcorans"
        Me.lblcorans.Size = New System.Drawing.Size(120, 19)
        Me.lblcorans.TabIndex = 0
        Me.lblcorans.Text = "Correct Answer"
        '
        'txtcorans
        '
        Me.txtcorans.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcorans.Location = New System.Drawing.Point(12, 34)
        Me.txtcorans.Multiline = True
        Me.txtcorans.Name = "txtcorans"
        Me.txtcorans.ReadOnly = True
        Me.txtcorans.Size = New System.Drawing.Size(250, 160)
        Me.txtcorans.TabIndex = 1
        '
        'lbluserans
        '
        Me.lbluserans.AutoSize = True
        Me.lbluserans.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbluserans.Location = New System.Drawing.Point(280, 9)
        Me.lbluserans.Name = "lbluserans"
        Me.lbluserans.Size = New System.Drawing.Size(95, 19)
        Me.lbluserans.TabIndex = 2
        Me.lbluserans.Text = "Your Answer"
        '
        'txtuserans
        '
        Me.txtuserans.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuserans.Location = New System.Drawing.Point(280, 34)
        Me.txtuserans.Multiline = True
        Me.txtuserans.Name = "txtuserans"
        Me.txtuserans.ReadOnly = True
        Me.txtuserans.Size = New System.Drawing.Size(250, 160)
        Me.txtuserans.TabIndex = 3
        '
        'frmshowcorans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 206)
        Me.Controls.Add(Me.lblcorans)
        Me.Controls.Add(Me.txtcorans)
        Me.Controls.Add(Me.lbluserans)
        Me.Controls.Add(Me.txtuserans)
        Me.Name = "frmshowcorans"
        Me.Text = "Answer"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
