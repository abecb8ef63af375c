''' <summary>
''' Drives the Big_Emoticons dialog through its buttons and checks which emoticon windows open,
''' which of them show their picture, and what a click on the dialog's background does to each open
''' window. Each test shows the dialog first and closes it at the end, reaching the forms through
''' the App.Forms default instances.
''' </summary>
Public Class BigEmoticonsTests

    <Fact>
    Public Sub ButtonOpensItsWindowWithPictureHiddenButEscapeKeepsIt()
        App.Forms.Big_Emoticons.Show()
        App.Forms.Big_Emoticons.Button1.PerformClick()
        Assert.True(App.Forms.Mario.Visible)
        Assert.False(App.Forms.Mario.PictureBox1.Visible)
        App.Forms.Big_Emoticons.Button22.PerformClick()
        Assert.True(App.Forms.Escape.PictureBox1.Visible)
        App.Forms.Big_Emoticons.Close()
    End Sub

    <Fact>
    Public Sub BackgroundClickClosesWindowsButOnlyHidesFlower()
        App.Forms.Big_Emoticons.Show()
        App.Forms.Big_Emoticons.Button1.PerformClick()
        App.Forms.Big_Emoticons.Button11.PerformClick()
        App.Forms.Big_Emoticons.Button31.PerformClick()
        ' The instances are held before the click because App.Forms hands back a new form once the
        ' old one is disposed, as the NotSame check shows, while Flower's stays the same one.
        Dim mario = App.Forms.Mario
        Dim creeper = App.Forms.creeper
        Dim flower = App.Forms.Flower
        flower.TextBox1.Text = "kept"
        ' A click on the dialog's own surface, as Windows Forms raises it.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(App.Forms.Big_Emoticons, {EventArgs.Empty})
        Assert.True(mario.IsDisposed)
        Assert.NotSame(mario, App.Forms.Mario)
        Assert.True(creeper.IsDisposed)
        Assert.False(flower.Visible)
        Assert.Same(flower, App.Forms.Flower)
        Assert.Equal("kept", flower.TextBox1.Text)
        App.Forms.Big_Emoticons.Close()
    End Sub
End Class
