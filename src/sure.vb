''' <summary>
''' Confirms Common's Clear: Yes empties the ten slots and their settings, No leaves them.
''' </summary>
Public NotInheritable Class sure

    ''' <summary>
    ''' This handler empties the visible boxes and then the ten settings. It never calls
    ''' My.Settings.Save; FavouriteTests relies on the application's shutdown to write settings to
    ''' user.config.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Common.one.Text = ""
        Common.two.Text = ""
        Common.three.Text = ""
        Common.four.Text = ""
        Common.five.Text = ""
        Common.six.Text = ""
        Common.seven.Text = ""
        Common.eight.Text = ""
        Common.nine.Text = ""
        Common.ten.Text = ""
        My.Settings.one = ""
        My.Settings.two = ""
        My.Settings.three = ""
        My.Settings.four = ""
        My.Settings.five = ""
        My.Settings.six = ""
        My.Settings.seven = ""
        My.Settings.eight = ""
        My.Settings.nine = ""
        My.Settings.ten = ""
        Me.Close()
    End Sub

    ''' <summary>
    ''' No touches neither the boxes nor the settings, and ClearEmptiesBoxesAndSettingsOnlyAfterYes
    ''' checks that both keep their values.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
