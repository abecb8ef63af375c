<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class You
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 117)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Type an emoticon into any of the ten slots and press Save to keep them for the next start. " & _
            "Clear empties every slot once you answer Yes. Copy Mode: Off switches copy mode on, which " & _
            "enables the Copy button of each filled slot; Copy puts that slot's text on the clipboard. " & _
            "Copy Mode: On switches it off again."
        '
        'You
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 141)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "You"
        Me.Text = "Favourite Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
