''' <summary>
''' Dialog of fixed buttons, each of whose Click handlers opens one emoticon window; clicking the
''' dialog's background closes the open ones.
''' </summary>
Public NotInheritable Class Big_Emoticons

    ''' <summary>
    ''' Every handler below calls Show before hiding PictureBox1, so the window appears with its
    ''' picture box already hidden and only its other content visible.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Show is modeless, so it returns at once and the Hide call runs against the window
        ' already on screen. Several of these windows can be open side by side, and clicking the
        ' same button again reuses the window already open rather than opening a second copy.
        Mario.Show()
        Mario.PictureBox1.Hide()


    End Sub

    ''' <summary>
    ''' Handles Me.Click fires only for clicks on the form's own surface; clicks on the buttons or
    ''' Label1 go to those controls and never reach this handler.
    ''' </summary>
    Private Sub Big_Emoticons_Click(sender As System.Object, e As System.EventArgs) Handles Me.Click
        ' Each name here is the project's default instance of that form, so this list needs one
        ' entry for each window the buttons open, and a window left off it stays open after a
        ' background click. Referring to a default instance that doesn't exist yet creates it
        ' before Close runs.
        Mario.Close()
        Facepalm.Close()
        Butterfly.Close()
        Middle.Close()
        Thumb.Close()
        Bunny.Close()
        Star.Close()
        Tank.Close()
        Heart.Close()
        Lenny.Close()
        ' Flower is hidden rather than closed, so that window keeps its state and shows again as
        ' it was on the next Show.
        Flower.Hide()
        ' Close on each window disposes it, so the next click on its button opens it afresh.
        Winter.Close()
        Point.Close()
        Tree.Close()
        Goat.Close()
        Doggie.Close()
        Pistol.Close()
        Awesome.Close()
        Truck.Close()
        Cool.Close()
        Skeleton.Close()
        Cat.Close()
        Hat.Close()
        Nyan.Close()
        Fancy.Close()
        Escape.Close()
        Puppet.Close()
        Sheep.Close()
        Lennati.Close()
        LennyWorm.Close()
        lennybird.Close()
        Likeemoti.Close()
        MSGF.Close()
        ' The list ends with the window that Button31 opens. A new button that opens a window
        ' needs a matching Close or Hide added to this handler, or that window survives the
        ' background click.
        creeper.Close()


    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Button3's handler sits ahead of Button2's. The Handles clause on each method decides
        ' which window a button opens; neither the method's place in the class nor the button's
        ' number does.
        Facepalm.Show()
        Facepalm.PictureBox1.Hide()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Butterfly.Show()
        Butterfly.PictureBox1.Hide()


    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Middle.Show()
        Middle.PictureBox1.Hide()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Thumb.Show()
        Thumb.PictureBox1.Hide()
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Bunny.Show()
        Bunny.PictureBox1.Hide()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Star.Show()
        Star.PictureBox1.Hide()
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Tank.Show()
        Tank.PictureBox1.Hide()
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Heart.Show()
        Heart.PictureBox1.Hide()
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Lenny.Show()
        Lenny.PictureBox1.Hide()
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Flower.Show()
        ' The background click only hides Flower, so this line runs on the same instance every
        ' time. Unless Flower's own code shows PictureBox1 again, the second and later calls find
        ' it already hidden and change nothing.
        Flower.PictureBox1.Hide()
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Winter.Show()
        ' Winter is closed rather than hidden by the background click. Each later click therefore
        ' gets a new window whose PictureBox1 starts out as its designer sets it, and this line
        ' has to hide it again.
        Winter.PictureBox1.Hide()
    End Sub

    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        Point.Show()
        Point.PictureBox1.Hide()

    End Sub

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Tree.Show()
        Tree.PictureBox1.Hide()
    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        Goat.Show()
        Goat.PictureBox1.Hide()
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        Doggie.Show()
        Doggie.PictureBox1.Hide()
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        Pistol.Show()
        Pistol.PictureBox1.Hide()
    End Sub

    Private Sub Button28_Click(sender As System.Object, e As System.EventArgs) Handles Button28.Click
        Awesome.Show()
        Awesome.PictureBox1.Hide()
    End Sub

    Private Sub Button27_Click(sender As System.Object, e As System.EventArgs) Handles Button27.Click
        Truck.Show()
        Truck.PictureBox1.Hide()
    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so clicks on Button29 don't arrive here; they go to
    ''' Button29_Click_1 below.
    ''' </summary>
    Private Sub Button29_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Button23.Click
        Cool.Show()
        Cool.PictureBox1.Hide()
    End Sub

    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click
        Skeleton.Show()
        Skeleton.PictureBox1.Hide()
    End Sub

    Private Sub Button35_Click(sender As System.Object, e As System.EventArgs) Handles Button35.Click
        Cat.Show()
        Cat.PictureBox1.Hide()
    End Sub

    Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click
        Hat.Show()
        Hat.PictureBox1.Hide()
    End Sub

    Private Sub Button34_Click(sender As System.Object, e As System.EventArgs) Handles Button34.Click
        Nyan.Show()
        Nyan.PictureBox1.Hide()
    End Sub

    Private Sub Button30_Click(sender As System.Object, e As System.EventArgs) Handles Button30.Click
        Fancy.Show()
        Fancy.PictureBox1.Hide()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Button5 opens Puppet, so button numbers don't follow the order in which the windows
        ' appear in the background-click list.
        Puppet.Show()
        Puppet.PictureBox1.Hide()
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Sheep.Show()
        Sheep.PictureBox1.Hide()
    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        Lennati.Show()
        Lennati.PictureBox1.Hide()
    End Sub

    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        LennyWorm.Show()
        LennyWorm.PictureBox1.Hide()

    End Sub

    ''' <summary>
    ''' Only this handler leaves the window's PictureBox1 as it is.
    ''' </summary>
    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
        ' Escape's PictureBox1 is never hidden here, so whatever it holds shows along with the
        ' rest of that window. The background click still closes Escape with the others.
        Escape.Show()
    End Sub

    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
        lennybird.Show()
        lennybird.PictureBox1.Hide()

    End Sub

    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
        Likeemoti.Show()
        Likeemoti.PictureBox1.Hide()

    End Sub

    ''' <summary>
    ''' The Handles Button29.Click clause is what binds this method to Button29. The _1 suffix only
    ''' keeps its name apart from the method of the same name above.
    ''' </summary>
    Private Sub Button29_Click_1(sender As System.Object, e As System.EventArgs) Handles Button29.Click
        MSGF.Show()
        MSGF.PictureBox1.Hide()
    End Sub

    Private Sub Button31_Click(sender As System.Object, e As System.EventArgs) Handles Button31.Click
        creeper.Show()
        ' As with the other buttons, a second click while creeper is open leaves a single window.
        ' The default instance is reused until the background click closes it.
        creeper.PictureBox1.Hide()
    End Sub
End Class
