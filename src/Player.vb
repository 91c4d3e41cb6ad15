''' <summary>
''' Sparrow Player window. Its PlayerControl fills the window and plays the address set in its URL.
''' </summary>
Public Class Player

End Class
