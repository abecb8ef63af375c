''' <summary>
''' Clicks both buttons of the main Start form and checks that Big_Emoticons and the Favourite
''' window become visible.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartButtonsOpenBigEmoticonsAndFavourite()
        App.Forms.Start.Show()
        App.Forms.Start.Button1.PerformClick()
        Assert.True(App.Forms.Big_Emoticons.Visible)
        App.Forms.Start.Button2.PerformClick()
        Assert.True(App.Forms.Common.Visible)
        App.Forms.Start.Close()
    End Sub
End Class
