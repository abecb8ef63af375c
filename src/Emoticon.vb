''' <summary>
''' Base of the emoticon windows that Big_Emoticons opens: PictureBox1 holds the emoticon's picture
''' and TextBox1 its text. Both are missing art here and stay blank.
''' </summary>
Public Class Emoticon

    Public Sub New(ByVal title As String)
        InitializeComponent()
        Me.Text = title
    End Sub
End Class
