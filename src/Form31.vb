''' <summary>
''' Declares the form class with no members or event handlers of its own.
''' </summary>
Public Class Form31

End Class
