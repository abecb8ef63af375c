''' <summary>
''' The main form: Button1 opens the Big Emoticons dialog and Button2 the Favourite window.
''' </summary>
Public NotInheritable Class Start

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Big_Emoticons.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Common.Show()
    End Sub
End Class
