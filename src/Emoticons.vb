' The emoticon windows of Big_Emoticons, each titled with the text of the button that opens it.

Public Class Mario
    Inherits Emoticon

    ''' <summary>
    ''' Every constructor here takes no arguments and passes a fixed title to Emoticon's
    ''' constructor, which runs InitializeComponent first and then sets Me.Text, so this title
    ''' replaces any caption the designer gave the form.
    ''' </summary>
    Public Sub New()
        MyBase.New("Mario")
    End Sub
End Class

Public Class Butterfly
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Butterfly")
    End Sub
End Class

Public Class Facepalm
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Facepalm")
    End Sub
End Class

Public Class Middle
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Middle Finger")
    End Sub
End Class

Public Class Thumb
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Thumb")
    End Sub
End Class

Public Class Bunny
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Bunny")
    End Sub
End Class

Public Class Star
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Star")
    End Sub
End Class

Public Class Tank
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Tank")
    End Sub
End Class

Public Class Heart
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Heart")
    End Sub
End Class

Public Class Lenny
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Lenny Face")
    End Sub
End Class

''' <summary>
''' BigEmoticonsTests expects a click on the Big_Emoticons background to only hide this window,
''' keeping the same instance and its TextBox1 text, while Mario and creeper are disposed.
''' </summary>
Public Class Flower
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Flower")
    End Sub
End Class

''' <summary>
''' The class name and caption differ here: Winter is shown as "House", and the Tree class below is
''' the one titled "Winter Tree".
''' </summary>
Public Class Winter
    Inherits Emoticon

    Public Sub New()
        MyBase.New("House")
    End Sub
End Class

Public Class Point
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Pointing Down")
    End Sub
End Class

Public Class Tree
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Winter Tree")
    End Sub
End Class

Public Class Goat
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Goat")
    End Sub
End Class

Public Class Doggie
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Doggie")
    End Sub
End Class

Public Class Pistol
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Pistol")
    End Sub
End Class

Public Class Awesome
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Awesome Face Epic")
    End Sub
End Class

Public Class Truck
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Truck Of Reps")
    End Sub
End Class

Public Class Cool
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Cool Face")
    End Sub
End Class

Public Class Skeleton
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Spooky Skeleton")
    End Sub
End Class

Public Class Cat
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Cat")
    End Sub
End Class

Public Class Hat
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Hat")
    End Sub
End Class

Public Class Nyan
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Nyan Cat")
    End Sub
End Class

Public Class Fancy
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Damn Fancy Comment")
    End Sub
End Class

''' <summary>
''' Puppet is captioned "Pac-Man", so the class name does not match what the title bar shows.
''' </summary>
Public Class Puppet
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Pac-Man")
    End Sub
End Class

Public Class Sheep
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Sheep")
    End Sub
End Class

Public Class Lennati
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Lennati")
    End Sub
End Class

Public Class LennyWorm
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Lenny-Worm")
    End Sub
End Class

''' <summary>
''' BigEmoticonsTests expects this window's PictureBox1 to be visible once Button22 opens it,
''' whereas Mario's stays hidden; nothing in this constructor sets that.
''' </summary>
Public Class Escape
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Escape")
    End Sub
End Class

Public Class lennybird
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Lenny Bird")
    End Sub
End Class

Public Class Likeemoti
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Like")
    End Sub
End Class

Public Class MSGF
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Phone MSG")
    End Sub
End Class

''' <summary>
''' The lower-case name stands as written; the tests reach this window as App.Forms.creeper after
''' clicking Button31.
''' </summary>
Public Class creeper
    Inherits Emoticon

    Public Sub New()
        MyBase.New("Creeper")
    End Sub
End Class
