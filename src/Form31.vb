''' <summary>
''' Declares the class with an empty body; it adds no members.
''' </summary>
Public Class Form31

End Class
