<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Common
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
        Me.four = New System.Windows.Forms.TextBox()
        Me.three = New System.Windows.Forms.TextBox()
        Me.two = New System.Windows.Forms.TextBox()
        Me.one = New System.Windows.Forms.TextBox()
        Me.five = New System.Windows.Forms.TextBox()
        Me.six = New System.Windows.Forms.TextBox()
        Me.seven = New System.Windows.Forms.TextBox()
        Me.eight = New System.Windows.Forms.TextBox()
        Me.nine = New System.Windows.Forms.TextBox()
        Me.ten = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'four
        '
        Me.four.Location = New System.Drawing.Point(69, 89)
        Me.four.Name = "four"
        Me.four.Size = New System.Drawing.Size(100, 20)
        Me.four.TabIndex = 15
        Me.four.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'three
        '
        Me.three.Location = New System.Drawing.Point(69, 63)
        Me.three.Name = "three"
        Me.three.Size = New System.Drawing.Size(100, 20)
        Me.three.TabIndex = 14
        Me.three.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'two
        '
        Me.two.Location = New System.Drawing.Point(69, 37)
        Me.two.Name = "two"
        Me.two.Size = New System.Drawing.Size(100, 20)
        Me.two.TabIndex = 13
        Me.two.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'one
        '
        Me.one.Location = New System.Drawing.Point(69, 11)
        Me.one.Name = "one"
        Me.one.Size = New System.Drawing.Size(100, 20)
        Me.one.TabIndex = 12
        Me.one.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'five
        '
        Me.five.Location = New System.Drawing.Point(69, 115)
        Me.five.Name = "five"
        Me.five.Size = New System.Drawing.Size(100, 20)
        Me.five.TabIndex = 16
        Me.five.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'six
        '
        Me.six.Location = New System.Drawing.Point(69, 141)
        Me.six.Name = "six"
        Me.six.Size = New System.Drawing.Size(100, 20)
        Me.six.TabIndex = 17
        Me.six.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'seven
        '
        Me.seven.Location = New System.Drawing.Point(69, 167)
        Me.seven.Name = "seven"
        Me.seven.Size = New System.Drawing.Size(100, 20)
        Me.seven.TabIndex = 18
        Me.seven.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'eight
        '
        Me.eight.Location = New System.Drawing.Point(69, 193)
        Me.eight.Name = "eight"
        Me.eight.Size = New System.Drawing.Size(100, 20)
        Me.eight.TabIndex = 19
        Me.eight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nine
        '
        Me.nine.Location = New System.Drawing.Point(69, 219)
        Me.nine.Name = "nine"
        Me.nine.Size = New System.Drawing.Size(100, 20)
        Me.nine.TabIndex = 20
        Me.nine.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ten
        '
        Me.ten.Location = New System.Drawing.Point(69, 245)
        Me.ten.Name = "ten"
        Me.ten.Size = New System.Drawing.Size(100, 20)
        Me.ten.TabIndex = 21
        Me.ten.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(14, 273)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(162, 23)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(14, 298)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(162, 23)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(14, 321)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(142, 23)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Copy Mode: Off"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(9, 9)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(54, 23)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Copy"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(9, 35)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(54, 23)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "Copy"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(9, 61)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(54, 23)
        Me.Button6.TabIndex = 27
        Me.Button6.Text = "Copy"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(9, 87)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(54, 23)
        Me.Button7.TabIndex = 28
        Me.Button7.Text = "Copy"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(9, 113)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(54, 23)
        Me.Button8.TabIndex = 29
        Me.Button8.Text = "Copy"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(9, 139)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(54, 23)
        Me.Button9.TabIndex = 30
        Me.Button9.Text = "Copy"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(9, 165)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(54, 23)
        Me.Button10.TabIndex = 31
        Me.Button10.Text = "Copy"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(9, 191)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(54, 23)
        Me.Button11.TabIndex = 32
        Me.Button11.Text = "Copy"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(9, 217)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(54, 23)
        Me.Button12.TabIndex = 33
        Me.Button12.Text = "Copy"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(9, 243)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(54, 23)
        Me.Button13.TabIndex = 34
        Me.Button13.Text = "Copy"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Blue
        Me.Button14.Location = New System.Drawing.Point(14, 321)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(142, 23)
        Me.Button14.TabIndex = 35
        Me.Button14.Text = "Copy Mode: On"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(155, 321)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(21, 23)
        Me.Button15.TabIndex = 36
        Me.Button15.Text = "?"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Common
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(190, 356)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ten)
        Me.Controls.Add(Me.nine)
        Me.Controls.Add(Me.eight)
        Me.Controls.Add(Me.seven)
        Me.Controls.Add(Me.six)
        Me.Controls.Add(Me.five)
        Me.Controls.Add(Me.four)
        Me.Controls.Add(Me.three)
        Me.Controls.Add(Me.two)
        Me.Controls.Add(Me.one)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Common"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Favourite"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents four As System.Windows.Forms.TextBox
    Friend WithEvents three As System.Windows.Forms.TextBox
    Friend WithEvents two As System.Windows.Forms.TextBox
    Friend WithEvents one As System.Windows.Forms.TextBox
    Friend WithEvents five As System.Windows.Forms.TextBox
    Friend WithEvents six As System.Windows.Forms.TextBox
    Friend WithEvents seven As System.Windows.Forms.TextBox
    Friend WithEvents eight As System.Windows.Forms.TextBox
    Friend WithEvents nine As System.Windows.Forms.TextBox
    Friend WithEvents ten As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button

End Class
